' Declares Kasa_Hareket_Tipi inside Cls_KasaHareket: eight members numbered 0 through 7 without
' gaps.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio

Partial Public Class Cls_KasaHareket


    Public Enum Kasa_Hareket_Tipi
        Genel_Gelir = 0
        Genel_Gider = 1
        Cari_Nakit_Tahsilat = 2
        Cari_Nakit_Odeme = 3
        Bankadan_Cekilen = 4
        Bankaya_Yatirilan = 5
        Kasa_Virman_Giris = 6
        Kasa_virman_Cikis = 7
    End Enum


End Class

End Namespace
