Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CariOps

        Friend Shared Sub BakiyeEkle(ByVal sql As Class_SQL_Cari, ByVal id As Long, ByVal kolon As String, ByVal tutar As String, ByVal arti As Boolean)
            sql.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(id, kolon, tutar, arti)
        End Sub

        Friend Shared Sub BakiyeDus(ByVal sql As Class_SQL_Cari, ByVal id As Long, ByVal kolon As String, ByVal tutar As String, ByVal arti As Boolean)
            sql.CARI_KARTI_BORC_BAKIYE_GUNCELLE(id, kolon, tutar, arti)
        End Sub

        Friend Shared Sub HareketYaz(ByVal sql As Class_SQL_Cari, ByVal id As Long, ByVal kolon As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal tutar As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            sql.CARI_HAREKET_ALACAK_GUNCELLE(id, kolon, tarih, islemNo, islemTuru, aciklama, tutar, cariId, cariKodu, cariUnvani)
        End Sub

        Friend Shared Sub HareketYazIptal(ByVal sql As Class_SQL_Cari, ByVal id As Long, ByVal kolon As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal tutar As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            sql.CARI_HAREKET_BORC_GUNCELLE(id, kolon, tarih, islemNo, islemTuru, aciklama, tutar, cariId, cariKodu, cariUnvani)
        End Sub

    End Class

End Namespace
