Namespace TorvoRio
Partial Public Class Class_KullaniciYetki
    ' Making a card the default one in the settings window (AYARLAR).
    Public CARI_VARSAYILAN_YAPMA As Boolean
    Public BANKA_VARSAYILAN_YAPMA As Boolean
    Public KASA_VARSAYILAN_YAPMA As Boolean
End Class
End Namespace
