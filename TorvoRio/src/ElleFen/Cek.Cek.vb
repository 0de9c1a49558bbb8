Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CekSenetCommands

        Friend Shared Sub InsertRecord(ByVal sql As Class_SQL_CekSenet, ByVal tarih As String, ByVal islemNo As String, ByVal numarasi As String, ByVal vadeTarihi As String, ByVal aciklama As String, ByVal durumu As String, ByVal turu As String, ByVal gun As Integer, ByVal kesideYeri As String, ByVal tutar As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            sql.CEK_EKLE(tarih, islemNo, numarasi, vadeTarihi, aciklama, durumu, turu, gun, kesideYeri, tutar, cariId, cariKodu, cariUnvani)
        End Sub

        Friend Shared Function LastId(ByVal sql As Class_SQL_CekSenet) As Long
            Return sql.CEK_SENET_ID_AL
        End Function

        Friend Shared Sub InsertDetail(ByVal sql As Class_SQL_CekSenet, ByVal cekSenetId As Long, ByVal turuId As Long, ByVal bankaId As Long, ByVal bankaAdi As String, ByVal bankaSube As String, ByVal bankaHesapNo As String, ByVal bankaIbanNo As String, ByVal borcluId As Long, ByVal borcluUnvani As String, ByVal borcluYetkili As String, ByVal borcluTelefon As String, ByVal borcluAdres As String, ByVal kefilId As Long, ByVal kefilUnvani As String, ByVal kefilYetkili As String, ByVal kefilTelefon As String, ByVal kefilAdres As String)
            sql.CEK_SENET_EKBILGI_EKLE(cekSenetId, turuId, bankaId, bankaAdi, bankaSube, bankaHesapNo, bankaIbanNo, borcluId, borcluUnvani, borcluYetkili, borcluTelefon, borcluAdres, kefilId, kefilUnvani, kefilYetkili, kefilTelefon, kefilAdres)
        End Sub

        Friend Shared Sub InsertMovement(ByVal sql As Class_SQL_CekSenet, ByVal cekSenetId As Long, ByVal tarih As String, ByVal islemTuru As String, ByVal hareketId As Long, ByVal hareketAdi As String, ByVal tutar As String)
            sql.CEK_SENET_ISLEM_HAREKET_EKLE(cekSenetId, tarih, islemTuru, hareketId, hareketAdi, tutar)
        End Sub

    End Class

    Friend NotInheritable Class CekSenetFields

        Friend Shared Function IslemTarihi(ByVal form As CEK_SENET_EKLE) As DateTimePicker
            Return form.DT_TARIH
        End Function

        Friend Shared Function IslemSaati(ByVal form As CEK_SENET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

        Friend Shared Function VadeTarihi(ByVal form As CEK_SENET_EKLE) As DateTimePicker
            Return form.DT_VADE
        End Function

        Friend Shared Function EvrakNo(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Numarasi
        End Function

        Friend Shared Function Aciklama(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

        Friend Shared Function Tutar(ByVal form As CEK_SENET_EKLE) As NumericUpDown
            Return form.NumericUpDown1
        End Function

        Friend Shared Function DovizTuru(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_KesideYeri
        End Function

        Friend Shared Function ParaBirimi(ByVal form As CEK_SENET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

        Friend Shared Function Cari(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.COMBO_CARI
        End Function

        Friend Shared Function Banka(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.Combo_Banka
        End Function

        Friend Shared Function Sube(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_BankaSubesi
        End Function

        Friend Shared Function HesapNo(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_BankaHesapNo
        End Function

        Friend Shared Function SeriNo(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_BankaIBANNo
        End Function

        Friend Shared Function Kesideci(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.Combo_Borclu_Cari
        End Function

        Friend Shared Function KesideciAdres(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Borclu_Yetkili
        End Function

        Friend Shared Function KesideciTelefon(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Borclu_Telefon
        End Function

        Friend Shared Function KesideciVergiNo(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Borclu_Adres
        End Function

        Friend Shared Function Ciranta(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.Combo_Kefil_Cari
        End Function

        Friend Shared Function CirantaAdres(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Kefil_Yetkili
        End Function

        Friend Shared Function CirantaTelefon(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Kefil_Telefon
        End Function

        Friend Shared Function CirantaVergiNo(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Kefil_Adres
        End Function

    End Class

End Namespace
