Namespace TorvoRio
''' <summary>
''' The expense rights of the Giderler page of KULLANICI_HESAPLARI, beside GIDERLER_EKRANI and GIDERLER_ISLEM.
''' </summary>
Partial Public Class Class_KullaniciYetki
    Public GIDERLER_LISTESI_YAZDIR As Boolean
    Public GIDERLER_GORME As Boolean
    Public GIDERLER_SILME As Boolean
    Public GIDERLER_EKLEME As Boolean
End Class
End Namespace
