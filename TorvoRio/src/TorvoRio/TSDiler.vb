Namespace TorvoRio
''' <summary>
''' Message texts of the cash movement window.
''' </summary>
Public Class TSDiler
    Public Shared ReadOnly gstrUyari As String = "Uyarı"
    Public Shared ReadOnly gstrBuBsGuncellemekIst As String = "Bu belgeyi güncellemek istiyor musunuz?"
End Class
End Namespace
