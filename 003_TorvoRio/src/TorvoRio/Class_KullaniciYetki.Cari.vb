Namespace TorvoRio
Partial Public Class Class_KullaniciYetki
    ' The account rights of the Cari page of KULLANICI_HESAPLARI, beside CARI_GORME and CARI_ISLEM.
    Public CARI_EKLEME As Boolean
    Public CARI_SILME As Boolean
    Public CARI_KARTLARI_YAZDIR As Boolean
    Public CARI_HAREKETLERI_YAZDIR As Boolean
    Public CARI_TANIMLAR As Boolean
End Class
End Namespace
