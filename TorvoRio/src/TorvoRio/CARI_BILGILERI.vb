Namespace TorvoRio
''' <summary>
''' The account details that FATURA_CARIBILGI hands back: title, address, tax office and tax number.
''' </summary>
Public Class CARI_BILGILERI
    Public ReadOnly UNVANI As String
    Public ReadOnly ADRES As String
    Public ReadOnly VERGI_DAIRESI As String
    Public ReadOnly VERGI_NO As String

    Public Sub New(ByVal UNVANI As String, ByVal ADRES As String, ByVal VERGI_DAIRESI As String, ByVal VERGI_NO As String)
        Me.UNVANI = UNVANI
        Me.ADRES = ADRES
        Me.VERGI_DAIRESI = VERGI_DAIRESI
        Me.VERGI_NO = VERGI_NO
    End Sub
End Class
End Namespace
