Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' Members take implicit values in order, so reordering renumbers them. The opening and the two
    ''' transfer movements come after the eight entry types, which keep 0 to 7.
    ''' </summary>
    Enum Cari_Hareket_Tipi
        Borc_Ekle
        Alacak_Ekle
        Kasaya_Nakit_Tahsilat
        Kasadan_Nakit_Odeme
        Bankaya_Gelen_Havale
        Bankadan_Gonderilen_Havale
        Cari_Virman_Alacak
        Cari_virman_Borc
        AcilisHareketi
        Giden_Havale
        Gelen_Havale
    End Enum


End Class
End Namespace
