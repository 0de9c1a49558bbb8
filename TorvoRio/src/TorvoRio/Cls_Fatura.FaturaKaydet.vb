' Saves one invoice of the chosen type together with its paired waybill, two account postings and
' one stored line per grid row. FATURA_KAYDET first picks, by invoice type, the invoice and
' waybill series, sequence and number, the counterpart account type and series, and the
' counterpart's title and address fields. It then writes the invoice header through dol and the
' waybill header through dom. Both are dated from Date_Fatura_Tarihi and priced with the rate set
' in CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR. Next it posts a debit and a credit entry, then walks the
' rows of Description_.Fatura_Hareketleri. Each row's line is saved before its inventory change
' and lot link, because both of those need the line id.
Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' TIPI drives every per-type choice below. A value outside the six handled cases leaves the
    ''' series, sequence and number strings as Nothing, CARI_ESKI_HESAP_TURU_ID as 0, and CARI_SERI
    ''' and the GON_ fields at BOS_DEGER, and the saves still run with those values.
    ''' </summary>
    Public Sub FATURA_KAYDET(ByVal TIPI As Fatura_Tipi)
        Dim FATURA_ID As Int64
        Dim SERI As String = Nothing
        Dim SIRA As String = Nothing
        Dim FATURA_NO As String = Nothing
        Dim IRSALIYE_SERI As String = Nothing
        Dim IRSALIYE_SIRA As String = Nothing
        Dim IRSALIYE_NO As String = Nothing
        ' Starts at BOS_DEGER so that it keeps a defined value when no case of the Select matches.
        Dim CARI_SERI As String = BOS_DEGER
        Dim CARI_ESKI_HESAP_TURU_ID As Integer
        Dim Cari_ID As Int64 = Description_.sta
        ' The GON_ fields start at BOS_DEGER and are filled from FTR_GON for either the seller
        ' side (TUR_SATICI) or the buyer side (TUR_ALICI), as chosen by the invoice type.
        Dim GON_UNVANI As String = BOS_DEGER
        Dim GON_ADRESI As String = BOS_DEGER
        Dim GON_SEHIR As String = BOS_DEGER
        Dim GON_ILCE As String = BOS_DEGER
        Dim GON_POSTA_KODU As String = BOS_DEGER
        Dim GON_ULKE As String = BOS_DEGER
        Dim GON_YETKILI As String = BOS_DEGER
        Dim GON_TEL As String = BOS_DEGER
        ' Starts False, so a grid with no saveable rows leaves it False; otherwise the loop
        ' overwrites it on every row.
        Dim SAT_EKLENECEK As Boolean = False

        ' The two purchase types (purchase and purchase return) use Secim.NormalSatici and
        ' TUR_SATICI. The four sales types (retail and wholesale, sale and return) use
        ' Secim.NormalAlici and TUR_ALICI. Each invoice type reads its waybill series and sequence
        ' from its paired waybill type.
        Select Case TIPI
            ' For example, Mal_Alis_Faturasi takes its waybill series from Mal_Alis_Irsaliyesi and
            ' its numbers from the purchase fields of CLS_FIS_NO.
            Case Fatura_Tipi.Mal_Alis_Faturasi
                SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Mal_Alis_Faturasi)
                SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Mal_Alis_Faturasi)
                FATURA_NO = CLS_FIS_NO.FATURA_MAL_ALIS_FATURA_NO
                IRSALIYE_SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Mal_Alis_Irsaliyesi)
                IRSALIYE_SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Mal_Alis_Irsaliyesi)
                IRSALIYE_NO = CLS_FIS_NO.FATURA_ALIS_IRSALIYE_NO
                CARI_ESKI_HESAP_TURU_ID = Secim.NormalSatici
                CARI_SERI = Class1.FATURA_CARI_SERI_OKU(TUR_SATICI)
                GON_UNVANI = FTR_GON.Cari_UNVANI(TUR_SATICI)
                GON_ADRESI = FTR_GON.Cari_ADRESI(TUR_SATICI)
                GON_SEHIR = FTR_GON.Cari_IL(TUR_SATICI)
                GON_ILCE = FTR_GON.Cari_ILCE(TUR_SATICI)
                GON_POSTA_KODU = FTR_GON.Cari_POSTA_KODU(TUR_SATICI)
                GON_ULKE = FTR_GON.Cari_ULKE(TUR_SATICI)
                GON_YETKILI = FTR_GON.Cari_YETKILI(TUR_SATICI)
                GON_TEL = FTR_GON.Cari_TEL(TUR_SATICI)
            Case Fatura_Tipi.Perakende_satis_Faturasi
                SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Perakende_satis_Faturasi)
                SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Perakende_satis_Faturasi)
                FATURA_NO = CLS_FIS_NO.FATURA_PR_SATIS_FATURA_NO
                IRSALIYE_SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Perakende_satis_Irsaliyesi)
                IRSALIYE_SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Perakende_satis_Irsaliyesi)
                IRSALIYE_NO = CLS_FIS_NO.FATURA_PR_SATIS_IRSALIYE_NO
                CARI_ESKI_HESAP_TURU_ID = Secim.NormalAlici
                CARI_SERI = Class1.FATURA_CARI_SERI_OKU(TUR_ALICI)
                GON_UNVANI = FTR_GON.Cari_UNVANI(TUR_ALICI)
                GON_ADRESI = FTR_GON.Cari_ADRESI(TUR_ALICI)
                GON_SEHIR = FTR_GON.Cari_IL(TUR_ALICI)
                GON_ILCE = FTR_GON.Cari_ILCE(TUR_ALICI)
                GON_POSTA_KODU = FTR_GON.Cari_POSTA_KODU(TUR_ALICI)
                GON_ULKE = FTR_GON.Cari_ULKE(TUR_ALICI)
                GON_YETKILI = FTR_GON.Cari_YETKILI(TUR_ALICI)
                GON_TEL = FTR_GON.Cari_TEL(TUR_ALICI)

            ' Same buyer-side reads as the retail sale case, but with the wholesale invoice and
            ' waybill numbering.
            Case Fatura_Tipi.Toptan_Satis_Faturasi
                SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Toptan_Satis_Faturasi)
                SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Toptan_Satis_Faturasi)
                FATURA_NO = CLS_FIS_NO.FATURA_TOPTAN_SATIS_FATURA_NO
                IRSALIYE_SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Toptan_Satis_Irsaliyesi)
                IRSALIYE_SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Toptan_Satis_Irsaliyesi)
                IRSALIYE_NO = CLS_FIS_NO.FATURA_TOPTAN_SATIS_IRSALIYE_NO
                CARI_ESKI_HESAP_TURU_ID = Secim.NormalAlici
                CARI_SERI = Class1.FATURA_CARI_SERI_OKU(TUR_ALICI)
                GON_UNVANI = FTR_GON.Cari_UNVANI(TUR_ALICI)
                GON_ADRESI = FTR_GON.Cari_ADRESI(TUR_ALICI)
                GON_SEHIR = FTR_GON.Cari_IL(TUR_ALICI)
                GON_ILCE = FTR_GON.Cari_ILCE(TUR_ALICI)
                GON_POSTA_KODU = FTR_GON.Cari_POSTA_KODU(TUR_ALICI)
                GON_ULKE = FTR_GON.Cari_ULKE(TUR_ALICI)
                GON_YETKILI = FTR_GON.Cari_YETKILI(TUR_ALICI)
                GON_TEL = FTR_GON.Cari_TEL(TUR_ALICI)
            ' A purchase return stays on the seller side, like the purchase case.
            Case Fatura_Tipi.Mal_Alis_Iade_Faturasi
                SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Mal_Alis_Iade_Faturasi)
                SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Mal_Alis_Iade_Faturasi)
                FATURA_NO = CLS_FIS_NO.FATURA_MAL_ALIS_IADE_FATURA_NO
                IRSALIYE_SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Mal_Alis_Iade_Irsaliyesi)
                IRSALIYE_SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Mal_Alis_Iade_Irsaliyesi)
                IRSALIYE_NO = CLS_FIS_NO.FATURA_ALIS_IADE_IRSALIYE_NO
                CARI_ESKI_HESAP_TURU_ID = Secim.NormalSatici
                CARI_SERI = Class1.FATURA_CARI_SERI_OKU(TUR_SATICI)
                GON_UNVANI = FTR_GON.Cari_UNVANI(TUR_SATICI)
                GON_ADRESI = FTR_GON.Cari_ADRESI(TUR_SATICI)
                GON_SEHIR = FTR_GON.Cari_IL(TUR_SATICI)
                GON_ILCE = FTR_GON.Cari_ILCE(TUR_SATICI)
                GON_POSTA_KODU = FTR_GON.Cari_POSTA_KODU(TUR_SATICI)
                GON_ULKE = FTR_GON.Cari_ULKE(TUR_SATICI)
                GON_YETKILI = FTR_GON.Cari_YETKILI(TUR_SATICI)
                GON_TEL = FTR_GON.Cari_TEL(TUR_SATICI)
            ' A retail return reads from the buyer side, with its own return numbering for the
            ' invoice and the waybill.
            Case Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
                SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
                FATURA_NO = CLS_FIS_NO.FATURA_PR_SATIS_IADE_FATURA_NO
                IRSALIYE_SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Perakende_Satis_Iade_Irsaliyesi)
                IRSALIYE_SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Perakende_Satis_Iade_Irsaliyesi)
                IRSALIYE_NO = CLS_FIS_NO.FATURA_PR_SATIS_IADE_IRSALIYE_NO
                CARI_ESKI_HESAP_TURU_ID = Secim.NormalAlici
                CARI_SERI = Class1.FATURA_CARI_SERI_OKU(TUR_ALICI)
                GON_UNVANI = FTR_GON.Cari_UNVANI(TUR_ALICI)
                GON_ADRESI = FTR_GON.Cari_ADRESI(TUR_ALICI)
                GON_SEHIR = FTR_GON.Cari_IL(TUR_ALICI)
                GON_ILCE = FTR_GON.Cari_ILCE(TUR_ALICI)
                GON_POSTA_KODU = FTR_GON.Cari_POSTA_KODU(TUR_ALICI)
                GON_ULKE = FTR_GON.Cari_ULKE(TUR_ALICI)
                GON_YETKILI = FTR_GON.Cari_YETKILI(TUR_ALICI)
                GON_TEL = FTR_GON.Cari_TEL(TUR_ALICI)
            Case Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Toptan_Satis_Iade_Faturasi)
                SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Toptan_Satis_Iade_Faturasi)
                FATURA_NO = CLS_FIS_NO.FATURA_TOPTAN_SATIS_IADE_FATURA_NO
                IRSALIYE_SERI = Class1.FATURA_SERI_OKU(Fatura_Tipi.Toptan_Satis_Iade_Irsaliyesi)
                IRSALIYE_SIRA = Class1.FATURA_SIRA_OKU(Fatura_Tipi.Toptan_Satis_Iade_Irsaliyesi)
                IRSALIYE_NO = CLS_FIS_NO.FATURA_TOPTAN_SATIS_IADE_IRSALIYE_NO
                CARI_ESKI_HESAP_TURU_ID = Secim.NormalAlici
                CARI_SERI = Class1.FATURA_CARI_SERI_OKU(TUR_ALICI)
                GON_UNVANI = FTR_GON.Cari_UNVANI(TUR_ALICI)
                GON_ADRESI = FTR_GON.Cari_ADRESI(TUR_ALICI)
                GON_SEHIR = FTR_GON.Cari_IL(TUR_ALICI)
                GON_ILCE = FTR_GON.Cari_ILCE(TUR_ALICI)
                GON_POSTA_KODU = FTR_GON.Cari_POSTA_KODU(TUR_ALICI)
                GON_ULKE = FTR_GON.Cari_ULKE(TUR_ALICI)
                GON_YETKILI = FTR_GON.Cari_YETKILI(TUR_ALICI)
                GON_TEL = FTR_GON.Cari_TEL(TUR_ALICI)
        End Select

        ' The invoice date is passed twice, and the rate set twice: once with the plain fields and
        ' once with the _2 fields. Each total (discounted price, amount, VAT, discount,
        ' withholding amounts, deductible VAT) is a field of a FATURA_TOPLAM_TUTAR_HESAPLA result,
        ' computed from Class1.DB_ARA_TABLO with the same TIPI and description text.
        FATURA_ID = dol.FATURA_KAYDET(Class1.DB_ARA_TABLO, 0, CARI_SERI, Cari_ID, CARI_ESKI_HESAP_TURU_ID, Class1.KUR_VAR_MI, SERI, SIRA, FATURA_NO, Date_Fatura_Tarihi.Value, TIPI, "", IRSALIYE_SERI, IRSALIYE_SIRA, IRSALIYE_NO, Date_Fatura_Tarihi.Value, "", Class1.PB_Cinsi, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_USD_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_USD_KUR, Class1.PB_Cinsi, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_USD_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_USD_KUR_2, DB_ARA_TABLO, 2, 2, 1, Class1.ProjeId, DC_Kasa.EditValue, vbNullString, vbNullString, Class1.Kullanici_ID, vbNullString, False, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).ISKONTOLU_FIYAT, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).TUTAR, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).TOPKDV, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).ISKONTO_TOPLAMI, 0, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).TEVKIFAT_TOPLAMI, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).TEVKIFAT_KDV_TOPLAMI, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).INDIRILECEK_KDV, FATURA_TOPLAM_TUTAR_HESAPLA(Class1.DB_ARA_TABLO, TIPI, Description_.txt_ack.Text).TEVKIFATSIZ_KDV_TOPLAMI, Class1.DepoId, Class1.OzelKod1Id, Class1.OzelKod2Id, Class1.OzelKod3Id, Class1.OzelKod4Id, Class1.OzelKod5Id)
        ' The waybill header gets the waybill series, sequence and number as its own. It refers to
        ' the invoice through FATURA_SERI, FATURA_SIRA and FATURA_NO, with the same date, rates
        ' and cash-box value as the invoice.
        Dim IRSALIYE_ID_ As Int64 = dom.IRSALIYE_KAYDET(Class1.DB_ARA_TABLO, 0, CARI_SERI, Cari_ID, CARI_ESKI_HESAP_TURU_ID, Class1.KUR_VAR_MI, IRSALIYE_SERI, IRSALIYE_SIRA, IRSALIYE_NO, Date_Fatura_Tarihi.Value, TIPI, FATURA_SERI, FATURA_SIRA, FATURA_NO, Date_Fatura_Tarihi.Value, "", Class1.PB_Cinsi, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_USD_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_USD_KUR, Class1.PB_Cinsi, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_USD_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_USD_KUR_2, DB_ARA_TABLO, 2, 2, 1, Class1.ProjeId, True, DC_Kasa.EditValue, vbNullString, vbNullString, Class1.Kullanici_ID, vbNullString, False, True, False)

        ' Rows are read through the COL_ column indexes, so these must match the grid's column
        ' layout.
        Dim hedef As DataGridView = Description_.Fatura_Hareketleri
        ' Rows.Count - 1 is the index of the last grid row, and the line loop below stops one before
        ' it, so that row is never saved. With AllowUserToAddRows it is the empty new-row
        ' placeholder. For example, 4 rows give SON_SATIR = 3, and rows 0 to 2 are saved. An empty
        ' grid, or one holding only that row, saves no lines.
        Dim SON_SATIR As Integer = hedef.Rows.Count - 1

        ' The account postings are made only when at least one row will be saved, so an empty
        ' invoice posts nothing.
        If SON_SATIR > 0 Then
            ' Debit side: HESAP_PLANI_BUL("320") picks the account. The amounts are USD_ALIS_TUTAR
            ' and TL_ALIS_TUTAR, and the currency is cls_Pb_kur.MevcutPBId.
            BORCLU_KAYDET(Class1.KUR_VAR_MI, Cari_ID, CLS_FIS_NO.FATURA_ALIS, Date_Fatura_Tarihi.Value, HESAP_PLANI_BUL("320"), FATURA_SERI, FATURA_SIRA, FATURA_NO, USD_ALIS_TUTAR, TL_ALIS_TUTAR, 0, vbNullString, vbNullString, 0, vbNullString, cls_Pb_kur.MevcutPBId, TUR_ALICI, 0, Class1.DB_ARA_TABLO, 2, 2, 0, Class1.ProjeId, False, False, False, False, True, SUBE_ID, 0, Class1.DepoId)
            ' Credit side, the counterpart of the debit above: the same amounts and numbering, but
            ' on the account found by HESAP_PLANI_BUL("120").
            ALACAKLI_KAYDET(Class1.KUR_VAR_MI, Cari_ID, CLS_FIS_NO.FATURA_SATIS, Date_Fatura_Tarihi.Value, HESAP_PLANI_BUL("120"), FATURA_SERI, FATURA_SIRA, FATURA_NO, USD_ALIS_TUTAR, TL_ALIS_TUTAR, 0, vbNullString, vbNullString, 0, vbNullString, cls_Pb_kur.MevcutPBId, TUR_ALICI, 0, Class1.DB_ARA_TABLO, 2, 2, 0, Class1.ProjeId, False, False, False, False, True, SUBE_ID, 0, Class1.DepoId)

        End If

        ' Declared outside the loop, so after the loop it holds the id of the last line saved.
        Dim HAREKET_ID As Int64
        For S As Integer = 0 To SON_SATIR - 1

            ' ToString is called on the cell value, so an empty (Nothing) stock code, series or
            ' sequence cell throws before anything is saved for that row.
            Dim STOK_KODU As String = hedef.Rows(S).Cells(COL_StokKodu).Value.ToString
            Dim STK_SERI As String = hedef.Rows(S).Cells(COL_Seri).Value.ToString
            Dim STOK_SIRA As String = hedef.Rows(S).Cells(COL_Sira).Value.ToString
            Dim STOK_ID As Int64
            ' The stock is resolved by the combination of code, series and sequence, not by code
            ' alone.
            STOK_ID = SECILI_STOK_ID_BUL(Class1.DB_ARA_TABLO, STOK_KODU, STK_SERI, STOK_SIRA)
            ' The cell Object is converted to Double implicitly, so a non-numeric quantity throws
            ' InvalidCastException.
            Dim MIKTAR As Double = hedef.Rows(S).Cells(COL_Miktar).Value

            ' The returned HAREKET_ID feeds both H_ENVANTER_DEGISIMI and PARTI_HAREKET_KAYDET
            ' below, which is why this save must come first. The row's stock id and quantity
            ' travel with the same header numbering and rates used for the invoice.
            HAREKET_ID = dol.FATURA_HAREKET_KAYDET(Class1.DB_ARA_TABLO, 0, CARI_SERI, Cari_ID, CARI_ESKI_HESAP_TURU_ID, Class1.KUR_VAR_MI, SERI, SIRA, FATURA_NO, 2, 2, 1, Date_Fatura_Tarihi.Value, Date_Fatura_Tarihi.Value, "", "", "", "", "", TIPI, S + 1, Class1.PB_Cinsi, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_PB_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_USD_KUR, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_USD_KUR, Class1.PB_Cinsi, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_PB_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.MALIYET_USD_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.OZEL_USD_KUR_2, CLS_FIS_NO.FATURA_TARIHINDEKI_TKUR.RASYONEL_USD_KUR_2, DB_ARA_TABLO, 2, 2, 1, Class1.ProjeId, True, S + 1, 0, 0, vbNullString, STOK_ID, MIKTAR, 0, 0, vbNullString, vbNullString, vbNullString, vbNullString, 0, vbNullString, vbNullString, Class1.PB_Cinsi, PORTAL_FIYAT, PORTAL_KDV_DAHIL, PORTAL_PB_CINSI_KISA, 0, 0, 0, False, Class1.DepoId, Class1.OzelKod1Id, Class1.OzelKod2Id, Class1.OzelKod3Id, Class1.OzelKod4Id, Class1.OzelKod5Id)

            ' The inventory change is written only when CLS_H_ENVANTER_DEGISIMI_YAP returns True.
            ' It uses CLS_FIS_NO.FATURA.Fatura_Alis as the kind, with the line id, quantity and
            ' stock id.
            If CLS_H_ENVANTER_DEGISIMI_YAP() Then

                H_ENVANTER_DEGISIMI(CLS_FIS_NO.FATURA.Fatura_Alis, HAREKET_ID, Class1.DB_ARA_TABLO, MIKTAR, STOK_ID)

            End If

            ' The lot code is read with ToString like the other text cells, so an empty lot cell
            ' throws here.
            Dim PARTI_KODU = hedef.Rows(S).Cells(COL_Lot).Value.ToString

            Dim PARTI_KODU_ID As Int64
            Dim SON_KULLANMA As Date
            Dim URETIM_TARIHI As Date

            ' PARTI_KODU_OKU looks up the lot code for this stock and is the only call in the loop
            ' that can set PARTI_KODU_ID, SON_KULLANMA and URETIM_TARIHI.
            PARTI_KODU_OKU(PARTI_KODU, STOK_ID, SON_KULLANMA, URETIM_TARIHI, PARTI_KODU_ID, 0, Class1.DB_ARA_TABLO, 2, 2)

            ' A lot code that resolves to no id (0 or less) skips the link, and the line stays
            ' saved without a lot.
            If PARTI_KODU_ID > 0 Then

                PARTI_HAREKET_KAYDET(Class1.DB_ARA_TABLO, 1, HAREKET_ID, PARTI_KODU_ID)

            End If

            ' True only when PORTAL_KONTROL accepts the row's stock code and Paket_Tipi differs
            ' from GunlukKullanimSayisi6. Each row overwrites the value, so after the loop it
            ' reflects the last saved row.
            SAT_EKLENECEK = PORTAL_KONTROL(hedef.Rows(S).Cells(COL_StokKodu).Value) AndAlso Paket_Tipi <> GunlukKullanimSayisi6

        Next

    End Sub

End Class
End Namespace
