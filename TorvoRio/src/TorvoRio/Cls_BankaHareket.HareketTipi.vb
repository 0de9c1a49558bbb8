' Declares an enumeration nested in the partial class Cls_BankaHareket.
Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' Members get implicit Integer values 0 to 7 in order, so reordering changes them.
    ''' </summary>
    Enum Banka_Hareket_Tipi
        Genel_Gelir
        Genel_Gider
        Bankaya_Yatirilan
        Bankadan_Cekilen
        Gelen_Havale
        Gonderilen_Havale
        Banka_Virman_Giris
        Banka_virman_Cikis
    End Enum

End Class
End Namespace
