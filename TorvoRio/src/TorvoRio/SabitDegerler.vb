Namespace TorvoRio
Public Class SabitDegerler
    Public Enum Kullanıcı_Kayit_Defteri_Bagla
        ElleFen
        SecimDegeri
        KullaniciDegeri
    End Enum
End Class
End Namespace
