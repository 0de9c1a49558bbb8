Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class KasaOps

        Friend Shared Sub BakiyeEkle(ByVal sql As Class_SQL_Kasa, ByVal id As Long, ByVal kolon As String, ByVal tutar As String, ByVal arti As Boolean)
            sql.KASA_KARTI_GIREN_BAKIYE_GUNCELLE(id, kolon, tutar, arti)
        End Sub

        Friend Shared Sub BakiyeDus(ByVal sql As Class_SQL_Kasa, ByVal id As Long, ByVal kolon As String, ByVal tutar As String, ByVal arti As Boolean)
            sql.KASA_KARTI_CIKAN_BAKIYE_GUNCELLE(id, kolon, tutar, arti)
        End Sub

        Friend Shared Sub HareketYaz(ByVal sql As Class_SQL_Kasa, ByVal id As Long, ByVal kolon As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal tutar As String, ByVal kasaId As Long, ByVal kasaKodu As String, ByVal kasaAdi As String)
            sql.KASA_HAREKET_GIRIS_GUNCELLE(id, kolon, tarih, islemNo, islemTuru, aciklama, tutar, kasaId, kasaKodu, kasaAdi)
        End Sub

        Friend Shared Sub HareketYazIptal(ByVal sql As Class_SQL_Kasa, ByVal id As Long, ByVal kolon As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal tutar As String, ByVal kasaId As Long, ByVal kasaKodu As String, ByVal kasaAdi As String)
            sql.KASA_HAREKET_CIKIS_GUNCELLE(id, kolon, tarih, islemNo, islemTuru, aciklama, tutar, kasaId, kasaKodu, kasaAdi)
        End Sub

    End Class

End Namespace
