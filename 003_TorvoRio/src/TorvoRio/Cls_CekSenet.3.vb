Namespace TorvoRio
Partial Public Class Cls_CekSenet
    Private SayiCevir As Class_SayiCevir

#Region "Functions - [Sayfa Ekle]"
    Friend Sub AddPage(e As Long, m As Long, o As Long, Optional x As Long = 0)
        ' The default form instance is read, so every value posted comes from the note form as it
        ' is currently filled in.
        Dim Y As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE
        ' This new ID also becomes islem_Id, so the log entry points at the note being added.
        Son_ID = IDGetir(e, "cek_senetleri", "id")
        Dim TblAdi, SQLStr As String, islem_tip, tabload As Integer, islem_Id As Long = Son_ID

        Dim DtSetCari, DtSet, DtSetTemp, DtSet2, DtSetTemp2 As DataSet
        TblAdi = "cek_senetleri" : SQLStr = "id"
        islem_tip = Class_KayitGoster.ISLEM_BILGI_ID.CEKSENET_DUZELT : tabload = CEK_SENET_TABLO.CekSenetleri
        ' The log entry is filed under the year and month of the note date, not the current date.
        LogKaydet(TblAdi, SQLStr, islem_tip, tabload, islem_Id,
                  CStr(Y.DTP_Tarih.Value.Year),
                  CStr(Y.DTP_Tarih.Value.Month))
        DtSetCari = New DataSet
        DtSetCari = DsGetir("" & e & "")
        DtSet = New DataSet
        ' x = 0 means no invoice is linked, and the invoice account movement is skipped.
        If x <> 0 Then
            DtSet = DsGetir("" & x & "")
            ' This default is kept only when the invoice lookup returns no row.
            Dim YM As Long = Class_KayitGoster.ISLEM_BILGI_ID.FATURA_SATISIADE_DUZENLE
            If DtSet.Tables(0).Rows.Count > 0 Then YM = CLng(DtSet.Tables(0).Rows(0)(""))
            If DtSet.Tables(0).Rows.Count > 0 Then
                SQL_Fatura.CariHareketGuncelle(CLng(DtSet.Tables(0).Rows(0)("")), "", YM, Kullanici_Adi,
                                               TarihCevir(Y.DTP_Tarih.Value.ToShortDateString) & "" & Y.DTP_Saat.Value.ToLongTimeString,
                                               CStr(DtSet.Tables(0).Rows(0)("")),
                                               CLng(DtSetCari.Tables(0).Rows(0)("cek_senetleri")),
                                               CStr(DtSetCari.Tables(0).Rows(0)("")),
                                               SayiCevir.Cevir(Y.TXT_Tutar.Text), True, True)
            End If
        End If
        ' Rows(0) is read without a row count check, so the lookup for e must return a row or this
        ' line throws.
        SQL_Cari.BakiyeGuncelle(CLng(DtSetCari.Tables(0).Rows(0)("")), "",
                                SayiCevir.Cevir(CStr(DtSetCari.Tables(0).Rows(0)(""))), True)
        DtSetTemp = New DataSet
        DtSetTemp = DsGetir("" & o & "")
        DtSet2 = New DataSet
        DtSet2 = DsGetir(CStr("" & Y.CMB_Cari.SelectedValue & ""))
        SQL_Cari.HareketEkle(CLng(DtSetTemp.Tables(0).Rows(0)("")), "",
                             TarihCevir(Y.DTP_Tarih.Value.ToShortDateString) & "" & Y.DTP_Saat.Value.ToLongTimeString,
                             Kullanici_Adi, "", Y.TXT_Aciklama.Text,
                             SayiCevir.Cevir(Y.TXT_Tutar.Text),
                             CLng(DtSet2.Tables(0).Rows(0)("")),
                             CStr(DtSet2.Tables(0).Rows(0)("")),
                             CStr(DtSet2.Tables(0).Rows(0)("")))
        SQL_CekSenet.IslemEkle(CLng(DtSetCari.Tables(0).Rows(0)("cek_senetleri")), "cek_senetleri",
                               TarihCevir(Y.DTP_Tarih.Value.ToShortDateString) & "" & Y.DTP_Saat.Value.ToLongTimeString,
                               Kullanici_Adi, Y.TXT_CekSenetNo.Text,
                               TarihCevir(Y.DTP_Vade.Value.ToShortDateString) & "" & Y.DTP_Saat.Value.ToLongTimeString,
                               Y.TXT_Aciklama.Text, Nothing,
                               CStr(Y.CHK_Ciro.Checked),
                               Y.TXT_SeriNo.Text,
                               SayiCevir.Cevir(Y.TXT_Tutar.Text),
                               CLng(DtSet2.Tables(0).Rows(0)("")),
                               CStr(DtSet2.Tables(0).Rows(0)("")),
                               CStr(DtSet2.Tables(0).Rows(0)("")))
        SQL_CekSenet.Guncelle(CLng(DtSetCari.Tables(0).Rows(0)("cek_senetleri")), 0,
                              CLng(Y.CMB_Banka.SelectedValue), Y.CMB_Banka.Text,
                              Y.TXT_BankaSube.Text, Y.TXT_BankaHesapNo.Text, Y.TXT_BankaAdres.Text,
                              CLng(Y.CMB_Borclu.SelectedValue), Y.CMB_Borclu.Text,
                              Y.TXT_BorcluAdres.Text, Y.TXT_BorcluTel.Text, Y.TXT_BorcluVergiNo.Text,
                              CLng(Y.CMB_Kefil.SelectedValue), Y.CMB_Kefil.Text,
                              Y.TXT_KefilAdres.Text, Y.TXT_KefilTel.Text, Y.TXT_KefilVergiNo.Text)
        DtSetTemp2 = New DataSet
        DtSetTemp2 = DsGetir(CStr("" & DtSetCari.Tables(0).Rows(0)("cek_senetleri") & ""))
        SQL_CekSenet.HareketGuncelle(e, CLng(DtSetTemp2.Tables(0).Rows(0)("")),
                                     TarihCevir(Y.DTP_Tarih.Value.ToShortDateString) & "" & Y.DTP_Saat.Value.ToLongTimeString,
                                     CStr(0),
                                     CLng(Y.CMB_Cari.SelectedValue), Y.CMB_Cari.Text,
                                     SayiCevir.Cevir(Y.TXT_Tutar.Text))
        SQL_Cari.BakiyeGuncelle(CLng(Y.CMB_Cari.SelectedValue), "",
                                SayiCevir.Cevir(Y.TXT_Tutar.Text), True)
        ' Only the local reference is cleared; the default form instance stays alive.
        Y = Nothing
    End Sub
#End Region
End Class
End Namespace
