Namespace TorvoRio
Partial Public Class Class_Ayarlar

    ''' <summary>
    ''' Whether the stock card's picture was removed; each new Cls_Stok starts from it.
    ''' </summary>
    Public RESIM_KALDIRILDI As Boolean

End Class
End Namespace
