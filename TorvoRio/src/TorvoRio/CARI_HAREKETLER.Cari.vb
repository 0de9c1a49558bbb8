Namespace TorvoRio
Partial Public Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The screen that opened the list, by its number (1001 is the account movement search).
    ''' </summary>
    Friend myFormSayi As Integer
End Class
End Namespace
