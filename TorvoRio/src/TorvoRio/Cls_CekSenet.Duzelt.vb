' Saves the edits made on the cheque/note entry form by pushing its field values through a fixed
' chain of update calls. AddPage logs the edit, reads the stored record for e, optionally updates
' a linked invoice movement for x, and updates the current-account movement for o. It then
' rewrites the cheque/note row, its bank, debtor and guarantor details, and its transaction
' movement, and finally the balance of the selected account. The call order matters: the balance
' call for the stored record runs before the one for the newly chosen account.
Namespace TorvoRio
Partial Public Class Cls_CekSenet
    ''' <summary>
    ''' Shared helper whose SAYI_DUZELT turns the typed amount text into the value passed to every
    ''' update call that takes an amount.
    ''' </summary>
    Private SayiCevir As New Class1

#Region "Functions - [Sayfa Ekle]"
    ''' <summary>
    ''' e, x and o each build a DsGetir lookup. x = 0 skips the invoice step, and each lookup that
    ''' is read must return at least one row.
    ''' </summary>
    Friend Sub AddPage(e As Long, m As Long, o As Long, Optional x As Long = 0)
        ' Every input is read from the My.Forms default instance, so the form must still hold the
        ' edited values when this runs.
        Dim Y As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE
        ' Must run before the next line, because islem_Id is initialised from Son_ID and becomes
        ' the record id written by LogKaydet.
        Son_ID = IDGetir(e, "cek_senetleri", "id")
        Dim TblAdi, SQLStr As String, islem_tip, tabload As Integer, islem_Id As Long = Son_ID

        Dim DtSetCari, DtSet, DtSetTemp, DtSet2, DtSetTemp2 As DataSet
        TblAdi = "cek_senetleri" : SQLStr = "id"
        islem_tip = Class_KayitGoster.ISLEM_BILGI_ID.CEKSENET_DUZELT : tabload = CEK_SENET_TABLO.CekSenetleri
        ' The log entry carries the year and month of DT_TARIH, e.g. 2 for a February date.
        LogKaydet(TblAdi, SQLStr, islem_tip, tabload, islem_Id,
                  CStr(Y.DT_TARIH.Value.Year),
                  CStr(Y.DT_TARIH.Value.Month))
        DtSetCari = New DataSet
        DtSetCari = DsGetir("" & e & "")
        DtSet = New DataSet
        If x <> 0 Then
            DtSet = DsGetir("" & x & "")
            Dim YM As Long = Class_KayitGoster.ISLEM_BILGI_ID.FATURA_SATISIADE_DUZENLE
            ' YM keeps the FATURA_SATISIADE_DUZENLE id unless the x lookup returns a row, in which
            ' case the stored value replaces it.
            If DtSet.Tables(0).Rows.Count > 0 Then YM = CLng(DtSet.Tables(0).Rows(0)(""))
            If DtSet.Tables(0).Rows.Count > 0 Then
                ElleFen.SelectionLoader.dol.FATURA_ISLEM_HAREKET_GUNCELLE(CLng(DtSet.Tables(0).Rows(0)("")), "", YM, KULLANICI_ADI_SOYADI,
                                               TarihCevir(Y.DT_TARIH.Value.ToShortDateString) & "" & Y.DT_SAAT.Value.ToLongTimeString,
                                               CStr(DtSet.Tables(0).Rows(0)("")),
                                               CLng(DtSetCari.Tables(0).Rows(0)("cek_senetleri")),
                                               CStr(DtSetCari.Tables(0).Rows(0)("")),
                                               SayiCevir.SAYI_DUZELT(Y.Text_Tutar.Text), True, True)
            End If
        End If
        ElleFen.SelectionLoader.doj.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CLng(DtSetCari.Tables(0).Rows(0)("")), "",
                                SayiCevir.SAYI_DUZELT(CStr(DtSetCari.Tables(0).Rows(0)(""))), True)
        DtSetTemp = New DataSet
        DtSetTemp = DsGetir("" & o & "")
        DtSet2 = New DataSet
        DtSet2 = DsGetir(CStr("" & Y.COMBO_CARI.SelectedValue & ""))
        ' The movement row comes from the o lookup, while the account fields come from the
        ' COMBO_CARI lookup loaded just above.
        ElleFen.SelectionLoader.doj.CARI_HAREKET_ALACAK_GUNCELLE(CLng(DtSetTemp.Tables(0).Rows(0)("")), "",
                             TarihCevir(Y.DT_TARIH.Value.ToShortDateString) & "" & Y.DT_SAAT.Value.ToLongTimeString,
                             KULLANICI_ADI_SOYADI, "", Y.Text_Aciklama.Text,
                             SayiCevir.SAYI_DUZELT(Y.Text_Tutar.Text),
                             CLng(DtSet2.Tables(0).Rows(0)("")),
                             CStr(DtSet2.Tables(0).Rows(0)("")),
                             CStr(DtSet2.Tables(0).Rows(0)("")))
        ' Dates are built by passing the date through TarihCevir and appending the DT_SAAT time.
        ' The due date also takes its time part from DT_SAAT.
        ElleFen.SelectionLoader.doo.CEK_SENET_GUNCELLE(CLng(DtSetCari.Tables(0).Rows(0)("cek_senetleri")), "cek_senetleri",
                               TarihCevir(Y.DT_TARIH.Value.ToShortDateString) & "" & Y.DT_SAAT.Value.ToLongTimeString,
                               KULLANICI_ADI_SOYADI, Y.Text_Numarasi.Text,
                               TarihCevir(Y.DT_VADE.Value.ToShortDateString) & "" & Y.DT_SAAT.Value.ToLongTimeString,
                               Y.Text_Aciklama.Text, Nothing,
                               CStr(Y.CHK_Ciro.Checked),
                               Y.Text_EvrakNo.Text,
                               SayiCevir.SAYI_DUZELT(Y.Text_Tutar.Text),
                               CLng(DtSet2.Tables(0).Rows(0)("")),
                               CStr(DtSet2.Tables(0).Rows(0)("")),
                               CStr(DtSet2.Tables(0).Rows(0)("")))
        ' Writes the bank, debtor and guarantor details for the same cheque/note id that was used
        ' in the update above.
        ElleFen.SelectionLoader.doo.CEK_SENET_EKBILGI_EKLE(CLng(DtSetCari.Tables(0).Rows(0)("cek_senetleri")), 0,
                              CLng(Y.Combo_Banka.SelectedValue), Y.Combo_Banka.Text,
                              Y.Text_BankaSubesi.Text, Y.Text_BankaHesapNo.Text, Y.Text_BankaIBANNo.Text,
                              CLng(Y.Combo_Borclu_Cari.SelectedValue), Y.Combo_Borclu_Cari.Text,
                              Y.Text_Borclu_Adres.Text, Y.Text_Borclu_Telefon.Text, Y.Text_Borclu_Yetkili.Text,
                              CLng(Y.Combo_Kefil_Cari.SelectedValue), Y.Combo_Kefil_Cari.Text,
                              Y.Text_Kefil_Adres.Text, Y.Text_Kefil_Telefon.Text, Y.Text_Kefil_Yetkili.Text)
        DtSetTemp2 = New DataSet
        ' Looks up the movement id tied to the cheque/note id, which is needed by the next call.
        DtSetTemp2 = DsGetir(CStr("" & DtSetCari.Tables(0).Rows(0)("cek_senetleri") & ""))
        ElleFen.SelectionLoader.doo.CEK_SENET_ISLEM_HAREKET_GUNCELLE(e, CLng(DtSetTemp2.Tables(0).Rows(0)("")),
                                     TarihCevir(Y.DT_TARIH.Value.ToShortDateString) & "" & Y.DT_SAAT.Value.ToLongTimeString,
                                     CStr(0),
                                     CLng(Y.COMBO_CARI.SelectedValue), Y.COMBO_CARI.Text,
                                     SayiCevir.SAYI_DUZELT(Y.Text_Tutar.Text))
        ElleFen.SelectionLoader.doj.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CLng(Y.COMBO_CARI.SelectedValue), "",
                                SayiCevir.SAYI_DUZELT(Y.Text_Tutar.Text), True)
        ' Only releases this local reference; the form instance itself stays open.
        Y = Nothing
    End Sub
#End Region
End Class
End Namespace
