''' <summary>
''' Closes the library's modal "Testversion" box the way a user clicks OK: a background thread
''' watches the open forms and closes each trial box it finds. The licence state is untouched.
''' </summary>
Public Module TrialBox
    Public Const Title As String = "renvefen.Dta Testversion"
    Private _closed As Integer
    Private _watcher As Thread

    ''' <summary>How many trial boxes were closed so far.</summary>
    Public ReadOnly Property Closed As Integer
        Get
            Return Volatile.Read(_closed)
        End Get
    End Property

    ''' <summary>Starts the watcher once; call before anything that may show the box.</summary>
    Public Sub Watch()
        SyncLock GetType(TrialBox)
            If _watcher IsNot Nothing Then Return
            _watcher = New Thread(AddressOf Run) With {.IsBackground = True}
            _watcher.Start()
        End SyncLock
    End Sub

    Private Sub Run()
        Do
            Thread.Sleep(50)
            Try
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If f.Text = Title AndAlso f.Visible AndAlso f.IsHandleCreated Then
                        f.Invoke(New MethodInvoker(AddressOf f.Close))
                        Interlocked.Increment(_closed)
                    End If
                Next
            Catch ex As Exception
                ' The list changed while it was read, or the box closed itself: try again.
            End Try
        Loop
    End Sub

    ''' <summary>A DtaFile in trial mode with the built-in "DEMO" key.</summary>
    Public Function Demo() As DtaFile
        Watch()
        Return New DtaFile("DEMO")
    End Function
End Module
