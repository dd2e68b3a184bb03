' Represents one German bank-code record stored in the assembly resources under "DE" plus the
' eight-digit code, with fields separated by pipes. Both constructors first make sure the shared
' licensing state of DtaFile is set up, and only then assign BankCode. GetBIC reads the BIC field
' from that same resource record.
Partial Public Class DtaFile
#Region "Class BLZItem"
    ''' <summary>Informationen zu einem Bankleitzahl-Datensatz (deutsche Banken)</summary>
    Partial Public Class BlzItem

        Private _Blz As String = ""
        Private _Name As String = ""
        Private _Pz As String = ""
        Private _Institut As String = ""
        Private _Plz As String = ""
        Private _Ort As String = ""
        Private _BIC As String = ""
        Private _IBAN As String = ""
        Private _IBANRegel As String = ""
        Private _LoeschKz As Boolean
        Private _NachfolgeBlz As String = ""
        Private _IsValid As Boolean = False
        Private _ErrCode As renvefenDTAErrCode = renvefenDTAErrCode.ErrorNone

#Region "Get"
        ''' <summary>
        ''' Uses sBlz. Field 5 of the pipe-separated record is the BIC. A missing record or too
        ''' few fields gives "".
        ''' </summary>
        Private Function GetBIC(ByVal sBlz As String) As String
            Dim s As String

            Try
                s = My.Resources.ResourceManager.GetString("DE" & sBlz)
                ' Both failure cases surface as exceptions. A missing resource returns Nothing, so
                ' Split throws, and a record with fewer than six fields throws on index 5; the
                ' Catch turns either one into "".
                GetBIC = s.Split(New Char() {"|"c})(5)

            Catch ex As Exception
                GetBIC = ""
            End Try

        End Function

        Private Sub Clear()
            _bankCode = ""
            _Name = ""
            _checkMethod = ""
            _Institut = ""
            _Plz = ""
            _Ort = ""
            _BIC = ""
            _IBAN = ""
            _IBANRegel = ""
            ' Assigning Nothing to a Boolean stores False.
            _LoeschKz = Nothing
            _NachfolgeBlz = ""
            _IsValid = False
            _ErrCode = renvefenDTAErrCode.ErrorNone
        End Sub
#End Region

#Region "Class Handling"
        Public Sub New()
            If Not bInit Then
                ' Constructing a DtaFile runs its parameterless constructor, which calls
                ' DoInit("") and sets bInit. The instance itself is then discarded.
                Dim InitDta As New DtaFile()
            End If
            BankCode = ""
        End Sub

        Public Sub New(ByVal Blz As String)
            If Not bInit Then
                Dim InitDta As New DtaFile()
            End If
            Me.BankCode = Blz
        End Sub


#End Region

    End Class
#End Region
End Class
