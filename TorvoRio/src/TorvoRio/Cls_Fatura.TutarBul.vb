' Computes invoice amounts (line discount, line total after an invoice-level discount, VAT and
' withholding), each except withholding rounded to two places by YUVARLA, and runs database
' lookups and updates for an invoice. FATURA_TEVKIFAT_BUL takes a VAT amount of the kind
' FATURA_KDVTUTAR_BUL returns. The database methods build query text with TUBITAK_SORGULARI or
' TABLO_PARAMETRELI_SELECT_GETIR, run it through SQL_ExecuteDataset and read only the first result
' table.
Namespace TorvoRio
Partial Public Class Cls_Fatura

    Function FATURA_ALT_ISKONTOSONRASITOPLAM_BUL(ByVal GENELTOPLAM As Decimal, ByVal ISKONTOSONRASI_URUNFIYAT As Decimal, ByVal ALT_ISKONTODURUM As ISKONTODURUMU, ByVal ALT_ISKONTOTUTAR As Decimal) As Decimal

        Dim Alt_Iskonto_Oran_ As Decimal

        If ALT_ISKONTODURUM = ISKONTODURUMU.Iskontolu Then

            Alt_Iskonto_Oran_ = 0
            Alt_Iskonto_Oran_ = CDbl(ISKONTOSONRASI_URUNFIYAT) - (CDbl(ALT_ISKONTOTUTAR / 100) * CDbl(ISKONTOSONRASI_URUNFIYAT / GENELTOPLAM * 100))
            FATURA_ALT_ISKONTOSONRASITOPLAM_BUL = YUVARLA(Alt_Iskonto_Oran_, 2)

        ElseIf ALT_ISKONTODURUM = ISKONTODURUMU.Iskontosuz Then

            Alt_Iskonto_Oran_ = 0
            ' Here ALT_ISKONTOTUTAR is a percentage: 200 with 10 gives 180. Any other state
            ' returns the Decimal default, 0.
            Alt_Iskonto_Oran_ = CDbl(ISKONTOSONRASI_URUNFIYAT) - CDbl((ISKONTOSONRASI_URUNFIYAT / 100) * ALT_ISKONTOTUTAR)

            FATURA_ALT_ISKONTOSONRASITOPLAM_BUL = YUVARLA(Alt_Iskonto_Oran_, 2)


        End If

    End Function

    Function FATURA_KDVTUTAR_BUL(ByVal ISKONTOSONRASITUTAR As Decimal, ByVal KDVDURUM As KDVDURUMU, ByVal KDVORAN As Integer)

        Dim Kdv_OranTutar_ As Decimal

        If KDVDURUM = KDVDURUMU.KdvHaricUygula Then

            ' VAT is added on top: 100 at rate 18 gives 18.
            Kdv_OranTutar_ = CDbl(ISKONTOSONRASITUTAR / 100 * (KDVORAN))
            Kdv_OranTutar_ = Math.Round(Kdv_OranTutar_, 2)

            FATURA_KDVTUTAR_BUL = YUVARLA(Kdv_OranTutar_, 2)

        ElseIf KDVDURUM = KDVDURUMU.KDVDAHI Then

            ' VAT is taken out of a gross amount: 118 at 18 gives 118 - 118 / 1.18 = 18. VB's /
            ' operator yields a Double here, so KDVORAN / 100 does not truncate to 0.
            Kdv_OranTutar_ = ISKONTOSONRASITUTAR - (ISKONTOSONRASITUTAR / (1 + (KDVORAN / 100)))
            Kdv_OranTutar_ = Math.Round(Kdv_OranTutar_, 2)

            FATURA_KDVTUTAR_BUL = YUVARLA(Kdv_OranTutar_, 2)

        Else
            FATURA_KDVTUTAR_BUL = 0

        End If

    End Function

    Function FATURA_TEVKIFAT_BUL(ByVal TEVKIF_VEYA_TAHSIL_EDILEN As Decimal, ByVal KDVTUTAR As Decimal)

        Dim TEVKIFATLI_KDVTUTAR As Decimal

        TEVKIFATLI_KDVTUTAR = 0

        ' The multiplier counts tenths of the VAT: VAT 18 with 7 gives 12.6, left unrounded.
        TEVKIFATLI_KDVTUTAR = KDVTUTAR / 10 * (TEVKIF_VEYA_TAHSIL_EDILEN)

        FATURA_TEVKIFAT_BUL = TEVKIFATLI_KDVTUTAR

    End Function

    Function FATURA_ISKONTOTUTAR_BUL(ByVal TUTAR As Decimal, ByVal ISKONTODURUM As ISKONTODURUMU, ByVal ISKONTOTUTAR As Decimal) As Decimal

        Dim Iskonto_Oran_ As Decimal
        Dim Iskonto_OranTutar_ As Decimal

        Iskonto_OranTutar_ = 0

        If ISKONTODURUM = ISKONTODURUMU.Iskontosuz Then

            Iskonto_Oran_ = CDbl(TUTAR) - CDbl(ISKONTOTUTAR)

            ' The result is simply ISKONTOTUTAR as a fixed amount: 200 and 30 give 30.
            Iskonto_OranTutar_ = CDbl(TUTAR) - CDbl(Iskonto_Oran_)

            FATURA_ISKONTOTUTAR_BUL = YUVARLA(Iskonto_OranTutar_, 2)

        ElseIf ISKONTODURUM = ISKONTODURUMU.Iskontolu Then

            ' Here ISKONTOTUTAR is a percentage: 200 at 10 gives 20.
            Iskonto_OranTutar_ = CDbl(TUTAR) - (CDbl(TUTAR) - CDbl((TUTAR / 100) * ISKONTOTUTAR))

            FATURA_ISKONTOTUTAR_BUL = YUVARLA(Iskonto_OranTutar_, 2)

        End If

    End Function

    Function FATURA_ISLEM_ID___AL(ByVal ISLEM_KODU As String) As Long

        Dim SORGU As DataSet = BosDataSetGetir()

        SORGU = SQL_ExecuteDataset(TUBITAK_SORGULARI.A_FATURA_ISLEM_ID___AL(ISLEM_KODU))

        If SORGU.Tables(0).Rows.Count = 0 Then

            Return 0

        Else

            ' The first column of the first row is converted through its string form to Long. No
            ' rows gives 0.
            Return SORGU.Tables(0).Rows(0).Item(0).ToString

        End If

    End Function

    Function FATURA_ISLEM_HAREKET_VARMI(ByVal FATURA_ID As Long) As Boolean

        Dim SORGU As DataSet = BosDataSetGetir()

        SORGU = SQL_ExecuteDataset(TUBITAK_SORGULARI.A_FATURA_HAREKET_ID___GETIR(FATURA_ID))

        If SORGU.Tables(0).Rows.Count > 0 Then

            Return True

        Else

            Return False

        End If

    End Function

    Friend Function FATURA_CEKLERI_EVRAK_NOLARINI_DUZELT(ByVal FATURA_ID As Long, ByVal FIRMA_ID As Long) As Boolean

        Dim SORGU As DataSet = BosDataSetGetir()

        ' The slots hold alternating column names and values, and the fifth stays unset.
        Dim PARAMETRELER(4) As String

        PARAMETRELER(0) = "FATURA_ID"
        PARAMETRELER(1) = FATURA_ID
        PARAMETRELER(2) = "FIRMA_ID"
        PARAMETRELER(3) = FIRMA_ID

        SORGU = SQL_ExecuteDataset(TABLO_PARAMETRELI_SELECT_GETIR(ALISVERIS_CEK_SENET_TABLO_ADI, PARAMETRELER))

        ' For each cheque or note row matching the invoice and firm, its document number is
        ' recomputed and written back.
        For i As Integer = 0 To SORGU.Tables(0).Rows.Count - 1

            Dim ALISVERIS_CEK_SENET_ID As Long = SORGU.Tables(0).Rows(i).Item("ALISVERIS_CEK_SENET_ID")
            Dim TEMP_SORGU As DataSet = BosDataSetGetir()
            Dim EVRAK_NO As String = EVTEVIK_HESAPLAMALAR.EVRAK_NO_ADINI_GETIR(ALISVERIS_CEK_SENET_ID)

            TEMP_SORGU = SQL_ExecuteDataset(TUBITAK_SORGULARI.A_CARI_HAREKETLER_EVRAK_NO_GUNCELLE(ALISVERIS_CEK_SENET_ID, EVRAK_NO))


        Next

        Return True

    End Function

End Class
End Namespace
