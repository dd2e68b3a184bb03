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
    ''' <summary>
    ''' Runs the Check_Methode_ that the two-character method code names, for the account
    ''' KontoNr of the bank Blz. A code without such a method (e.g. "09") gives KtoNoCheck.
    ''' </summary>
    Public Function CheckKonto(ByVal Blz As String, ByVal KontoNr As String, ByVal Method As String) As KtoResult
        Dim Methode As Reflection.MethodInfo = Me.GetType().GetMethod("Check_Methode_" & Method)
        _bankCode = Blz
        Me.KontoNr = KontoNr
        _NewKontoNr = ""
        If Methode Is Nothing Then Return KtoResult.KtoNoCheck
        Return CType(Methode.Invoke(Me, New Object() {KontoNr}), KtoResult)
    End Function
    Public ReadOnly Property NewKontoNr() As String
        Get
            Return _NewKontoNr
        End Get
    End Property

End Class
