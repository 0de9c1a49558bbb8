Namespace TorvoRio
Partial Public Class KASAKARTI_SEC
    ''' <summary>
    ''' The screen that opened the picker, by its number (1001 is the account movement search).
    ''' </summary>
    Friend myFormSayi As Integer
End Class
End Namespace
