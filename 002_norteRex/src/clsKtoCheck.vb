Friend Partial Class clsKtoCheck
    Private _bankCode As String
    Private KontoNr As String
    Private _checkDigit As String
    ''' <summary>
    ''' Starts empty, so NewKontoNr gives "" rather than Nothing until assigned.
    ''' </summary>
    Private _NewKontoNr As String = ""
    Public Sub New()
    End Sub
    Private Function FillKontoNr(ByVal KontoNr As String) As String
        Return FillKontoNr(KontoNr, "0")
    End Function
    Private Function FillKontoNr(ByVal KontoNr As String, ByVal sChar As String) As String
        ' Prepends sChar until ten characters; longer input comes back unchanged, e.g. "12345"
        ' becomes "0000012345".
        While KontoNr.Length < 10
            KontoNr = sChar & KontoNr
        End While
        Return KontoNr
    End Function
    Public ReadOnly Property NewKontoNr() As String
        Get
            Return _NewKontoNr
        End Get
    End Property

End Class
