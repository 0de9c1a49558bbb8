Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CariCommands

        Friend Shared Sub ApplyGiris(ByVal sql As Class_SQL_Cari, ByVal id As Long, ByVal column As String, ByVal tutar As String, ByVal arti As Boolean)
            sql.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(id, column, tutar, arti)
        End Sub

        Friend Shared Sub ApplyCikis(ByVal sql As Class_SQL_Cari, ByVal id As Long, ByVal column As String, ByVal tutar As String, ByVal arti As Boolean)
            sql.CARI_KARTI_BORC_BAKIYE_GUNCELLE(id, column, tutar, arti)
        End Sub

        Friend Shared Sub InsertGiris(ByVal sql As Class_SQL_Cari, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal tutar As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            sql.CARI_HAREKET_KAYIT_ALACAK_EKLE(tarih, islemNo, islemTuru, aciklama, tutar, cariId, cariKodu, cariUnvani)
        End Sub

        Friend Shared Sub InsertCikis(ByVal sql As Class_SQL_Cari, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal tutar As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            sql.CARI_HAREKET_KAYIT_BORC_EKLE(tarih, islemNo, islemTuru, aciklama, tutar, cariId, cariKodu, cariUnvani)
        End Sub

    End Class

End Namespace
