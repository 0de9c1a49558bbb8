Namespace TorvoRio
Partial Public Class Class_KullaniciYetki
    Public CARI_GORME As Boolean
    Public CARI_ISLEM As Boolean
    Public KASA_HAREKET_SILME As Boolean
End Class
End Namespace
