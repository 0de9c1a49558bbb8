' Loads one saved invoice by its ID and shows it in the invoice entry form for viewing.
' FATURA_GORUNTULE first checks the shared Fatura_Detay flag and the current active invoice type,
' then runs one query for the invoice's rows. It maps the stored type code onto Aktif_Fatura_Tipi
' and copies the first row's header fields into the form through setter helpers. Next it builds
' one grid line per result row. Two further queries fill the transport and fee fields and the
' totals before the form opens modally. Option Compare Text makes plain string comparisons in this
' file case-insensitive.
Option Compare Text

Imports System.Data
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Namespace TorvoRio

Partial Public Class Cls_Fatura


#Region "GÖRÜNTÜLE"
    ''' <summary>
    ''' Shows invoice FATURA_ID; returns early, without opening the form, when a view is already
    ''' active, the current type fails FaturaKontrol, the record is a purchase waybill or its type
    ''' code is unknown.
    ''' </summary>
    Sub FATURA_GORUNTULE(ByVal FATURA_ID As Long)
        ' Fatura_Detay blocks re-entry; this method sets it only after the type checks pass and
        ' clears it only in the unknown-type branch below.
        If Fatura_Detay Then Exit Sub
        If Aktif_Fatura_Tipi <> Nothing Then
            ' The check runs only when an active type is already set; a failure shows a critical
            ' message and stops.
            If FaturaKontrol(Aktif_Fatura_Tipi) = False Then
                MsgBox(MetinKontrol("Geçerli Cari Bulunamıyor"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ProgramAdi)
                Exit Sub
            End If
        End If
        Dim Ds As DataSet = BosDataSet(SORGU)
        ' Every header value below is read from Rows(0), so a query that returns no rows raises an
        ' exception on the first access.
        Ds = SQL_ExecuteDataset(S19(FATURA_ID))
        ' The stored type code is converted by GetDevDoubleAllDBCommon and upper-cased before the
        ' comparison, so a purchase waybill is refused here before any form state changes.
        If UCase(GetDevDoubleAllDBCommon(CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer))) = FATURA_TURLERI.ALIS_IRSALIYE Then
            MsgBox("Bu Tip Bir İrsaliyeye Fatura Görüntülenemez!")
            Exit Sub
        End If
        Fatura_Detay = True
        ' Each stored FATURA_TURLERI code maps to exactly one Fatura_Tipi value, which later code
        ' reads through Aktif_Fatura_Tipi.
        Select Case CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer)
            Case FATURA_TURLERI.ALIS_IRSALIYE : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Alis_Irsaliye
            Case FATURA_TURLERI.SATIS_IRSALIYE : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Satis_Irsaliye
            Case FATURA_TURLERI.SATIS_IADE_IRSALIYE : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Satis_Iade_Irsaliye
            Case FATURA_TURLERI.ALIS_IADE_IRSALIYE : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Alis_Iade_Irsaliye
            Case FATURA_TURLERI.ALIS_FATURA : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Alis_Fatura
            Case FATURA_TURLERI.SATIS_FATURA : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Satis_Fatura
            Case FATURA_TURLERI.ALIS_IADE_FATURA : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Alis_Iade_Fatura
            Case FATURA_TURLERI.SATIS_IADE_FATURA : Aktif_Fatura_Tipi = Cls_Fatura.Fatura_Tipi.Satis_Iade_Fatura
            ' An unrecognised code clears Fatura_Detay again, so the guard above does not block
            ' later calls.
            Case Else : MsgBox(MetinKontrol("HATA OLUŞTU... Lütfen Yazılımcı Firma ile Görüşünüz..."), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, ProgramAdi) : Fatura_Detay = False : Exit Sub
        End Select
        ' form_acildi is set before any field is filled, and the same FrmFaturaEkle instance
        ' receives all values.
        form_acildi = True
        Dim form1 As Fatura_Ekle = FrmFaturaEkle
#Disable Warning BC42016 ' Örtük dönüştürme 'Integer' türünden 'String' türüne.
        ' The company code goes to formislem, MusteriAd and cariFirmaKodu in turn; PARA_BIRIMI
        ' later goes through formislem as well.
        formislem(form1, Ds.Tables(0).Rows(0)("FIRMA_KODU"))
#Enable Warning BC42016 ' Örtük dönüştürme 'Integer' türünden 'String' türüne.
#Disable Warning BC42016 ' Örtük dönüştürme 'Integer' türünden 'String' türüne.
        MusteriAd(form1, Ds.Tables(0).Rows(0)("FIRMA_KODU"))
#Enable Warning BC42016 ' Örtük dönüştürme 'Integer' türünden 'String' türüne.
#Disable Warning BC42016 ' Örtük dönüştürme 'Integer' türünden 'String' türüne.
        cariFirmaKodu(form1, Ds.Tables(0).Rows(0)("FIRMA_KODU"))
#Enable Warning BC42016 ' Örtük dönüştürme 'Integer' türünden 'String' türüne.
        stokGir(form1, Ds.Tables(0).Rows(0)("STOK_KODU"))
        stokAd(form1, Ds.Tables(0).Rows(0)("STOK_KODU"))
        MiktarGir(form1, Ds.Tables(0).Rows(0)("MIKTAR"))
        BirimFiyatGir(form1, Ds.Tables(0).Rows(0)("BIRIM_FIYAT_TL"))
        miktarOnayla(form1, Ds.Tables(0).Rows(0)("MIKTAR"))
        formislem(form1, Ds.Tables(0).Rows(0)("PARA_BIRIMI"))
        KDVGir(form1, Ds.Tables(0).Rows(0)("KDV_YUZDESI"))
        KDVDahilOlaraksatirKodu(form1, Ds.Tables(0).Rows(0)("KDV_DAHIL_OLARAK"))
        DepoGir(form1, Ds.Tables(0).Rows(0)("DEPO_KODU"))
        DepoAd(form1, Ds.Tables(0).Rows(0)("DEPO_KODU"))
        ' MIKTAR is written a second time here, after the VAT and warehouse setters have run.
        MiktarGir(form1, Ds.Tables(0).Rows(0)("MIKTAR"))
        okut(form1, Ds.Tables(0).Rows(0)("BIRIM"))
        TutarGir(form1, Ds.Tables(0).Rows(0)("TUTAR"))
        Fatura_Turu(form1, CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer))
        UcretsizIslenirmi(form1, Ds.Tables(0).Rows(0)("UCRETSIZ_ISLENIR"))
        ' GirisCikis receives the same converted type value that the purchase-waybill check above
        ' uses.
        GirisCikis(form1, GetDevDoubleAllDBCommon(CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer)))
        FaturaTipi(form1, CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer))
        FaturaIdGir(form1, CType(Ds.Tables(0).Rows(0)("ID"), Long))
        FISNO(form1, Ds.Tables(0).Rows(0)("FIS_NO"))
        Aciklama(form1, Ds.Tables(0).Rows(0)("ACIKLAMA"))
        DateSeciliTarih(form1, Ds.Tables(0).Rows(0)("FATURA_TARIHI"))
        sipNo(form1, Ds.Tables(0).Rows(0)("SIP_NO"))


        '///HER HANGİ BİR ŞEY KONTROLÜ.
        ExtractCommand(FATURA_ID)
        ' The line grid is prepared with the row count before any lines are added; for example, a
        ' three-line invoice passes 3.
        Fatura_Ekle_Duzenle(form1, Fatura_Detay_Turu.SATIR_NUM, Nothing, Ds.Tables(0).Rows.Count)
        ' Each result row becomes one grid line, and its zero-based index x is stored through
        ' RowIDGiverHidden.
        For x = 0 To Ds.Tables(0).Rows.Count - 1
            Dim SFS As DataGridViewRow
            SFS = DataGridView_New_Row()
            NewRowVisibleFalse(SFS, EnumSettingLocal.ENABLED_FALSE)
            RowIDGiverHidden(SFS, x)
            Dim ROW_STOK_KODU As DataGridViewTextBoxCell
            Dim ROW_STOK_ADI As DataGridViewTextBoxCell
            Dim ROW_BIRIM_KODU As DataGridViewTextBoxCell
            Dim ROW_BIRIM_ADI As DataGridViewTextBoxCell
            Dim ROW_MARKA As DataGridViewTextBoxCell
            Dim ROW_MODEL As DataGridViewTextBoxCell
            Dim ROW_MIKTAR As DataGridViewTextBoxCell
            Dim ROW_BIRIM As DataGridViewComboBoxCell
            Dim ROW_BIRIM_FIYAT As DataGridViewTextBoxCell
            Dim ROW_TUTAR As DataGridViewTextBoxCell
            Dim ROW_KDV_YUZDESI As DataGridViewTextBoxCell
            Dim ROW_KDV_TUTARI As DataGridViewTextBoxCell
            Dim ROW_KDV_DAHILMI As DataGridViewTextBoxCell
            Dim ROW_DEPO_KODU As DataGridViewTextBoxCell
            Dim ROW_DEPO_ADI As DataGridViewTextBoxCell
            Dim ROW_ET_URUN_BILGISI As DataGridViewTextBoxCell
            Dim ROW_VTYS_KODU As DataGridViewTextBoxCell
            ROW_STOK_KODU = NewtxtStyle()
            ROW_STOK_ADI = NewtxtStyle()
            ROW_BIRIM_KODU = NewtxtStyle()
            ROW_BIRIM_ADI = NewtxtStyle()
            ROW_MARKA = NewtxtStyle()
            ROW_MODEL = NewtxtStyle()
            ROW_MIKTAR = NewtxtStyle()
            ' The unit cell is a combo-box cell, unlike the sixteen text cells, and is the only
            ' one given a flat style below.
            ROW_BIRIM = NewTxt_of_Combo()
            ROW_BIRIM_FIYAT = NewtxtStyle()
            ROW_TUTAR = NewtxtStyle()
            ROW_KDV_YUZDESI = NewtxtStyle()
            ROW_KDV_TUTARI = NewtxtStyle()
            ROW_KDV_DAHILMI = NewtxtStyle()
            ROW_DEPO_KODU = NewtxtStyle()
            ROW_DEPO_ADI = NewtxtStyle()
            ROW_ET_URUN_BILGISI = NewtxtStyle()
            ROW_VTYS_KODU = NewtxtStyle()
            FlatStyleChanger(ROW_BIRIM, FlatStyle.Flat)
            ' The stock-code cell is tagged with the short stock-code key before its value is set.
            Taransinformation(SFS, celltext(ROW_STOK_KODU, "stok_kodu_kisa"))
            OkutaSetValue(ROW_STOK_KODU, Ds.Tables(0).Rows(x)("STOK_KODU"))
            OkutaSetValue(ROW_STOK_ADI, Ds.Tables(0).Rows(x)("STOK_ADI"))
            OkutaSetValue(ROW_BIRIM_KODU, Ds.Tables(0).Rows(x)("BIRIM_KODU"))
            ' When the unit name is empty after upper-casing, the raw BIRIM value is shown in its
            ' place.
            If ToUpperTurk(Ds.Tables(0).Rows(x)("BIRIM_ADI")) <> "" Then
                OkutaSetValue(ROW_BIRIM_ADI, Ds.Tables(0).Rows(x)("BIRIM_ADI"))
            Else
                OkutaSetValue(ROW_BIRIM_ADI, Ds.Tables(0).Rows(x)("BIRIM"))
            End If
            OkutaSetValue(ROW_MARKA, Ds.Tables(0).Rows(x)("MARKA"))
            OkutaSetValue(ROW_MODEL, Ds.Tables(0).Rows(x)("URUN_MODELI"))
            ' Quantity, VAT percentage and the VAT-included flag are written as plain numbers;
            ' unit price, amount and VAT amount are written as money.
            OBJhucreIcinSayiYaz(ROW_MIKTAR, Ds.Tables(0).Rows(x)("MIKTAR"))
            hucreText(ROW_BIRIM, Ds.Tables(0).Rows(x)("BIRIM"))
            OBJhucreParaYaz(ROW_BIRIM_FIYAT, Ds.Tables(0).Rows(x)("BIRIM_FIYAT_TL"))
            OBJhucreParaYaz(ROW_TUTAR, Ds.Tables(0).Rows(x)("TUTAR"))
            OBJhucreIcinSayiYaz(ROW_KDV_YUZDESI, Ds.Tables(0).Rows(x)("KDV_YUZDESI"))
            OBJhucreParaYaz(ROW_KDV_TUTARI, Ds.Tables(0).Rows(x)("KDV_TUTARI"))
            OBJhucreIcinSayiYaz(ROW_KDV_DAHILMI, Ds.Tables(0).Rows(x)("KDV_DAHIL_OLARAK"))
            OkutaSetValue(ROW_DEPO_KODU, Ds.Tables(0).Rows(x)("DEPO_KODU"))
            OkutaSetValue(ROW_DEPO_ADI, Ds.Tables(0).Rows(x)("DEPO_ADI"))
            OkutaSetValue(ROW_ET_URUN_BILGISI, Ds.Tables(0).Rows(x)("ET_URUN_BILGISI"))
            OkutaSetValue(ROW_VTYS_KODU, Ds.Tables(0).Rows(x)("VTYS_KODU"))

            ' The seventeen cells are combined into a read-only row, which passes through
            ' VergiResetle before it is appended to the grid.
            VergiResetle(NewRowMultiTextReadOnly(SFS, ROW_STOK_KODU, ROW_STOK_ADI, ROW_BIRIM_KODU, ROW_BIRIM_ADI, ROW_MARKA, ROW_MODEL, ROW_MIKTAR, ROW_BIRIM, ROW_BIRIM_FIYAT, ROW_TUTAR, ROW_KDV_YUZDESI, ROW_KDV_TUTARI, ROW_KDV_DAHILMI, ROW_DEPO_KODU, ROW_DEPO_ADI, ROW_ET_URUN_BILGISI, ROW_VTYS_KODU))

            ' The target grid is looked up by the same SATIR_NUM kind that was used to prepare it.
            dataGridView_Line_Add(GetDataGridViewName(Fatura_Detay_Turu.SATIR_NUM), SFS)

        Next
#Disable Warning BC42016 ' Örtük dönüştürme 'String' türünden 'Integer' türüne.
        ' islem receives the number of lines, which is the same count passed to
        ' Fatura_Ekle_Duzenle.
        form1.islem = Ds.Tables(0).Rows.Count
#Enable Warning BC42016 ' Örtük dönüştürme 'String' türünden 'Integer' türüne.

        '///ETSO ODAKLI KISMIM
        Dim DS3 As DataSet = BosDataSet(SORGU)
#Disable Warning BC42016 ' Örtük dönüştürme 'Long' türünden 'Integer' türüne.
        ' The transport and fee query is keyed by the first row's type code and the invoice ID;
        ' only its first row is read, so an empty result raises an exception.
        DS3 = SQL_ExecuteDataset(S20(CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer), FATURA_ID))

#Enable Warning BC42016 ' Örtük dönüştürme 'Long' türünden 'Integer' türüne.
        ' The carrier value is passed through GetTableNameTurkish before it reaches the form.
        TasiyiciFirmaText(form1, GetTableNameTurkish(DS3.Tables(0).Rows(0)("TASIYICI_FIRMA")))
        PlakaText(form1, DS3.Tables(0).Rows(0)("PLAKA"))
        SoforText(form1, DS3.Tables(0).Rows(0)("SOFOR"))
        TCText(form1, DS3.Tables(0).Rows(0)("TC"))
        ' The exit, entry, pallet and withholding amounts are written as money into the cells that
        ' the form accessors return.
        OBJhucreParaYaz(CIKIS_UCRETI(form1), DS3.Tables(0).Rows(0)("CIKIS_UCRETI"))
        OBJhucreParaYaz(GIRIS_UCRETI(form1), DS3.Tables(0).Rows(0)("GIRIS_UCRETI"))
        OBJhucreParaYaz(PALET_UCRETI(form1), DS3.Tables(0).Rows(0)("PALET_UCRETI"))
        OBJhucreParaYaz(TEVKIFAT(form1), DS3.Tables(0).Rows(0)("TEVKIFAT"))
        TxtProje(form1, DS3.Tables(0).Rows(0)("PROJE_KODU"))
        TxtBirim(form1, DS3.Tables(0).Rows(0)("BIRIM_ADI"))

        '///ETSO FIS

        DS3 = SQL_ExecuteDataset(S21(CType(Ds.Tables(0).Rows(0)("FATURA_TIP"), Integer), FATURA_ID))
        ' The net total, subtotal and VAT come from the first row of a third query, using the same
        ' type and ID keys.
        OBJhucreParaYaz(TutarTOPLAM(form1), DS3.Tables(0).Rows(0)("NET_TOPLAM"))
        OBJhucreParaYaz(ARATOPLAM(form1), DS3.Tables(0).Rows(0)("ARA_TOPLAM"))
        OBJhucreParaYaz(KDVTUTARI(form1), DS3.Tables(0).Rows(0)("KDV"))

        ' BOS_SATIR_EKLE is set just before ShowDialog, which blocks until the user closes the
        ' form.
        form1.BOS_SATIR_EKLE = True
        form1.ShowDialog()
    End Sub

#End Region


End Class

End Namespace
