' Recalculates the invoice grid GRD_FATURA on RG_Fatura_Bilgiler and writes the invoice totals
' back to that form. When it is given a row index, or takes one from the panel's
' TmpYeniStokKart_Row, FATURA_HESAPLA recomputes that single row's VAT, net, discounted and
' unit-price cells, then adds the other rows' stored figures to the totals. Without an index it
' walks every row, extracting VAT from TOPLAM_TUTAR_, filling discount 1 and the DEGER_1 to
' DEGER_5 cells. In that walk the class member PF_ORAN and two local flags decide which rows are
' recomputed. Both paths end in one block that adds the net subtotal, the VAT and the cargo
' invoice amount into the form's total fields and label.
Namespace TorvoRio
Partial Public Class Cls_Fatura
    Sub FATURA_HESAPLA(Optional ByVal ROW_INDEX As Integer = -1)
        RG_Bilgiler.RG_FATURA_TIPI = RG_Fatura_Bilgiler.SECILI_FATURA_TIPI
        RG_Bilgiler.RG_FATURA_SERI = RG_Fatura_Bilgiler.SECILI_SERI_NO
        RG_Bilgiler.PR_ACIKLAMA = RG_Fatura_Bilgiler.GrupBaslik

        Dim mavi_KULLANILDI_MI As Boolean = False

        Dim KDV_ORANI As Decimal
        Dim NET_BIRIM_FIYAT_DEGERI As Decimal
        Dim TOPLAM_NET_TUTAR As Decimal
        Dim KDV_TUTARI As Decimal


        Dim ISKONTOLU_DEGER_KDV_DAHIL As Decimal
        Dim ISKONTOLU_DEGER_KDV_HARIC As Decimal
        Dim KDV_MATRAH As Decimal


        Dim TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER As Decimal
        Dim TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER As Decimal
        Dim KDV_TOPLAMI As Decimal
        Dim GENEL_TOPLAM As Decimal
        Dim ALI_TOPLAM As Decimal

        ' A non-empty TmpYeniStokKart_Row replaces whatever index the caller passed, so a call
        ' with no argument can still take the single-row path.
        If RG_Menu_Fatura_Panel.TmpYeniStokKart_Row <> "" Then ROW_INDEX = RG_Menu_Fatura_Panel.TmpYeniStokKart_Row
        If ROW_INDEX > -1 Then
            ' The loop runs exactly once, for ROW_INDEX; it gives the GoTo below a place to land
            ' before Next.
            For SATIR = ROW_INDEX To ROW_INDEX

                Dim ROW As DataGridViewRow = RG_Fatura_Bilgiler.GRD_FATURA.Rows(SATIR)

                ' A row without a stock code skips every calculation, but the loop over the other
                ' rows after Next still adds their figures.
                If ROW.Cells(STK_KODU.Name).Value = "" Then GoTo GECTIM


                ' These are reset for the row; the other lines are added to the invoice totals
                ' after the loop.
                TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER = 0
                TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER = 0
                KDV_TOPLAMI = 0
                ISKONTOLU_DEGER_KDV_DAHIL = 0
                ISKONTOLU_DEGER_KDV_HARIC = 0

                KDV_MATRAH = 0
                GENEL_TOPLAM = 0
                ALI_TOPLAM = 0


                ' Quantity times net unit price, for example 4 × 25 = 100; the other rows'
                ' products are added to this after the loop.
                TOPLAM_NET_TUTAR = (FONK.CIFT_TIRNAK((ROW.Cells(MIKTAR.Name).Value), 0) * FONK.CIFT_TIRNAK((ROW.Cells(NET_BIRIM_FIYAT.Name).Value), 0))


                KDV_ORANI = FONK.AGAGA(ROW.Cells(KDV.Name).Value)
                If RG_Fatura_Bilgiler.SECILI_FATURA_TIPI = Class1.FORMATLAMATIPI.Perakende Then
                    ' Retail lines are stored VAT-inclusive, so VAT is taken out of the total: 118
                    ' at 18% gives 118 / 1.18 = 100, then 100 × 18 / 100 = 18.
                    KDV_TUTARI = (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) / ((100 + KDV_ORANI) / 100)) * KDV_ORANI / 100
                    ' FormatNumber rounds to RG_Genel.MIKTAR_G_FORMAT decimal places, and the
                    ' resulting string is converted back to Decimal for the sums below.
                    KDV_TUTARI = FormatNumber(FONK.AGAGA(KDV_TUTARI), RG_Genel.MIKTAR_G_FORMAT)
                    ROW.Cells(KDV_TUTARI_.Name).Value = KDV_TUTARI

                    ' The net retail amount is the gross minus its VAT, 118 − 18 = 100, and it is
                    ' kept in the VAT-inclusive accumulator.
                    TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER = FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) - KDV_TUTARI
                    ROW.Cells(TOPLAM_NET_TUTAR_.Name).Value = FormatNumber(FONK.AGAGA(TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER), RG_Genel.ISKONTOLU_FIYAT_G_FORMAT)

                    ' The net amount is divided by quantity: with quantity 2, 100 / 2 = 50.
                    ISKONTOLU_DEGER_KDV_DAHIL = FormatNumber(FONK.AGAGA(TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0)), RG_Genel.FIYAT_G_FORMAT)
                    ROW.Cells(ISKONTOLU_BIRIM_FIYATI_KDV_DAHIL_.Name).Value = ISKONTOLU_DEGER_KDV_DAHIL

                    ' The net amount is divided by 1 + rate / 100 and then by quantity: 100 / 1.18
                    ' / 2 ≈ 42.37.
                    ISKONTOLU_DEGER_KDV_HARIC = FormatNumber(FONK.AGAGA((TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER / (1 + KDV_ORANI / 100)) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0)), RG_Genel.FIYAT_G_FORMAT)
                    ROW.Cells(ISKONTOLU_BIRIM_FIYATI_KDV_HARIC_.Name).Value = ISKONTOLU_DEGER_KDV_HARIC
                Else
                    ' For other invoice types TOPLAM_TUTAR already excludes VAT, so it is stored
                    ' unchanged as the net amount.
                    TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER = FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0)
                    ROW.Cells(TOPLAM_NET_TUTAR_.Name).Value = FormatNumber(FONK.AGAGA(TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER), RG_Genel.ISKONTOLU_FIYAT_G_FORMAT)

                    ' VAT is added on top: 100 at 18% gives 18.
                    KDV_TUTARI = (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0)) * KDV_ORANI / 100
                    KDV_TUTARI = FormatNumber(FONK.AGAGA(KDV_TUTARI), RG_Genel.MIKTAR_G_FORMAT)
                    ROW.Cells(KDV_TUTARI_.Name).Value = KDV_TUTARI


                    ' The VAT-inclusive unit price is (total + VAT) / quantity: (100 + 18) / 2 =
                    ' 59.
                    ISKONTOLU_DEGER_KDV_DAHIL = FormatNumber(FONK.AGAGA(((FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0)) + KDV_TUTARI) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0)), RG_Genel.FIYAT_G_FORMAT)
                    ROW.Cells(ISKONTOLU_BIRIM_FIYATI_KDV_DAHIL_.Name).Value = ISKONTOLU_DEGER_KDV_DAHIL

                    ISKONTOLU_DEGER_KDV_HARIC = FormatNumber(FONK.AGAGA(((FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0)) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0))), RG_Genel.FIYAT_G_FORMAT)
                    ROW.Cells(ISKONTOLU_BIRIM_FIYATI_KDV_HARIC_.Name).Value = ISKONTOLU_DEGER_KDV_HARIC
                End If


                ' The base is first taken as the gross divided by 1 + rate / 100. For non-retail
                ' types the next line replaces it with the stored total.
                KDV_MATRAH = (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) / ((100 + KDV_ORANI) / 100))
                If RG_Fatura_Bilgiler.SECILI_FATURA_TIPI <> Class1.FORMATLAMATIPI.Perakende Then KDV_MATRAH = TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER
                KDV_TOPLAMI = KDV_TOPLAMI + KDV_TUTARI

                ROW.Cells(KDV_MATRAH_.Name).Value = FormatNumber(FONK.AGAGA(KDV_MATRAH), RG_Genel.ISKONTOLU_FIYAT_G_FORMAT)

                ' The two accumulators were reset above and only one is set per branch, so their
                ' sum is the net amount in either case: 100 in both examples.
                ROW.Cells(TOPLAM_KDV_HARIC_ISKONTOSUZ_TUTAR_.Name).Value = FormatNumber(FONK.AGAGA(TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER + TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER), RG_Genel.ISKONTOSUZ_FIYAT_G_FORMAT)
                ' Adding the VAT gives the gross: 100 + 18 = 118 for both invoice types.
                ROW.Cells(TOPLAM_KDV_DAHIL_ISKONTOSUZ_TUTAR_.Name).Value = FormatNumber(FONK.AGAGA(TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER + TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER + KDV_TUTARI), RG_Genel.ISKONTOSUZ_FIYAT_G_FORMAT)


                If RG_Fatura_Bilgiler.SECILI_FATURA_TIPI = Class1.FORMATLAMATIPI.Perakende Then
                    ' Retail unit prices go from gross to net: 118 / 2 = 59 including VAT, then 59
                    ' / 1.18 = 50 excluding it.
                    ROW.Cells(BIRIM_FIYATI_KDV_DAHIL_.Name).Value = FormatNumber(FONK.AGAGA(FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0)), RG_Genel.FIYAT_G_FORMAT)
                    ROW.Cells(BIRIM_FIYATI_KDV_HARIC_.Name).Value = FormatNumber(FONK.AGAGA((FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0) / ((100 + KDV_ORANI) / 100))), RG_Genel.FIYAT_G_FORMAT)
                Else
                    ' Non-retail unit prices go from net to gross: 100 / 2 = 50 excluding VAT,
                    ' then 50 × 1.18 = 59 including it.
                    ROW.Cells(BIRIM_FIYATI_KDV_DAHIL_.Name).Value = FormatNumber(FONK.AGAGA((FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0)) * ((100 + KDV_ORANI) / 100)), RG_Genel.FIYAT_G_FORMAT)
                    ROW.Cells(BIRIM_FIYATI_KDV_HARIC_.Name).Value = FormatNumber(FONK.AGAGA((FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0) / FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0))), RG_Genel.FIYAT_G_FORMAT)
                End If

                ' The currency amount is written only when a currency type is set, Val reads a
                ' positive rate, and the panel flag DOVIZ_TUTARINI_HESAPLAMAYI_ENGELLE is off.
                If ROW.Cells(DOVIZ_TURU.Name).Value <> "" AndAlso Val(ROW.Cells(DOVIZ_KUR.Name).Value) > 0 Then
                    If Not RG_Menu_Fatura_Panel.DOVIZ_TUTARINI_HESAPLAMAYI_ENGELLE Then
                        ROW.Cells(DOVIZ_TUTARI_.Name).Value = Shared_Methods.DEGERI_DEGISTIREK_HESAPLA(ROW.Cells(TOPLAM_TUTAR.Name).Value, ROW.Cells(DOVIZ_KUR.Name).Value, 2, 1).ToString()
                    End If
                End If
                GENEL_TOPLAM = GENEL_TOPLAM + (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_NET_TUTAR_.Name).Value, 0))
                ALI_TOPLAM = ALI_TOPLAM + (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR.Name).Value, 0))

                ' This runs after all of the row's computed cells are written, so it sees this
                ' pass's values.
                SATIR_OZEL_KODLARIN_UYGULAMA_BULUNDUGU_YER(SATIR)

                ' Rows whose stock code matches either TMP_STK_KODU value are painted TMP_RENK_5.
                ' Afterwards each stored code that differs from this row's code is cleared, so a
                ' code stays set only while the row carries it.
                If RG_Menu_Fatura_Panel.MAVIYE_BOYARIM_HEM_SURUKLUYORUM = True Then
                    If mavi_KULLANILDI_MI Then
                        ROW.DefaultCellStyle.BackColor = Shared_Methods.HEXA_DONUSTUR(RG_Menu_Fatura_Panel.TMP_RENK_3)
                        mavi_KULLANILDI_MI = False
                    End If
                    If ROW.Cells(STK_KODU.Name).Value = RG_Menu_Fatura_Panel.TMP_STK_KODU_1 OrElse ROW.Cells(STK_KODU.Name).Value = RG_Menu_Fatura_Panel.TMP_STK_KODU_2 Then
                        ROW.DefaultCellStyle.BackColor = Shared_Methods.HEXA_DONUSTUR(RG_Menu_Fatura_Panel.TMP_RENK_5)
                        mavi_KULLANILDI_MI = True
                    End If
                    If RG_Menu_Fatura_Panel.TMP_STK_KODU_1 <> "" AndAlso ROW.Cells(STK_KODU.Name).Value <> RG_Menu_Fatura_Panel.TMP_STK_KODU_1 Then
                        RG_Menu_Fatura_Panel.TMP_STK_KODU_1 = ""
                    End If
                    If RG_Menu_Fatura_Panel.TMP_STK_KODU_2 <> "" AndAlso ROW.Cells(STK_KODU.Name).Value <> RG_Menu_Fatura_Panel.TMP_STK_KODU_2 Then
                        RG_Menu_Fatura_Panel.TMP_STK_KODU_2 = ""
                    End If
                End If

' Skipped rows land here, which keeps the blank-code check above from reaching the row
' calculations.
GECTIM:
                ROW = RG_Fatura_Bilgiler.GRD_FATURA.Rows(SATIR)
            Next
            ' The invoice totals take every other line with a stock code as it stands.
            For Each DIGER As DataGridViewRow In RG_Fatura_Bilgiler.GRD_FATURA.Rows
                ' The edited row is left out because its net and VAT were already counted above.
                If DIGER.Index = ROW_INDEX OrElse DIGER.Cells(STK_KODU.Name).Value = "" Then Continue For
                TOPLAM_NET_TUTAR += FONK.CIFT_TIRNAK(DIGER.Cells(MIKTAR.Name).Value, 0) * FONK.CIFT_TIRNAK(DIGER.Cells(NET_BIRIM_FIYAT.Name).Value, 0)
                ' For the other rows VAT comes from the stored KDV_TUTARI_ cell, so it reflects
                ' their last calculation rather than a fresh one.
                KDV_TOPLAMI += FONK.CIFT_TIRNAK(DIGER.Cells(KDV_TUTARI_.Name).Value, 0)
            Next

        Else

            ' ORAN_DEGISTI marks that the current row was recomputed. ISKONTO_DEGISTI is set from
            ' it at the end of each row and is never cleared, so once one row recomputes, every
            ' later row recomputes too.
            Dim ORAN_DEGISTI As Boolean = False
            Dim ISKONTO_DEGISTI As Boolean = False

            ' A grid with only one row and a blank stock code leaves the method at once, without
            ' touching the form totals.
            If RG_Fatura_Bilgiler.GRD_FATURA.Rows.Count - 1 = 0 AndAlso String.IsNullOrWhiteSpace(RG_Fatura_Bilgiler.GRD_FATURA.Rows(0).Cells(STK_KODU.Name).Value) Then
                Exit Sub
            End If

            For SATIR = 0 To RG_Fatura_Bilgiler.GRD_FATURA.Rows.Count - 1

                Dim ROW As DataGridViewRow = RG_Fatura_Bilgiler.GRD_FATURA.Rows(SATIR)
                If ROW.Cells(STK_KODU.Name).Value = "" Then GoTo GECTIM_2

                KDV_ORANI = FONK.AGAGA(ROW.Cells(KDV.Name).Value)
                ' A non-empty KDV_KAZANC_ORANI is added to the rate used for the extraction below:
                ' 18 + 2 gives 20.
                If ROW.Cells(KDV_KAZANC_ORANI.Name).Value <> "" Then
                    KDV_ORANI += FONK.AGAGA(ROW.Cells(KDV_KAZANC_ORANI.Name).Value)
                End If
                NET_BIRIM_FIYAT_DEGERI = FONK.CIFT_TIRNAK(ROW.Cells(NET_BIRIM_FIYAT.Name).Value, 0)
                TOPLAM_NET_TUTAR = TOPLAM_NET_TUTAR + (FONK.CIFT_TIRNAK((ROW.Cells(MIKTAR.Name).Value), 0) * NET_BIRIM_FIYAT_DEGERI)

                ' VAT is extracted from the VAT-inclusive TOPLAM_TUTAR_ cell with the combined
                ' rate: 120 at 20% gives 100 net and 20 VAT.
                KDV_TUTARI = (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR_.Name).Value, 0) / ((100 + KDV_ORANI) / 100)) * KDV_ORANI / 100

                ' The base and the VAT total grow row by row. The VAT sum takes this extracted
                ' figure, even though KDV_TUTARI may be replaced further down.
                KDV_MATRAH = KDV_MATRAH + (FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR_.Name).Value, 0) / ((100 + KDV_ORANI) / 100))
                KDV_TOPLAMI = KDV_TOPLAMI + KDV_TUTARI


                Dim DX As Decimal = 0
                ' Both branches apply the same percentage. The first reads the total through
                ' FONK.CIFT_TIRNAK and FONK.AGAGA, the second uses the raw cell and
                ' FONK.VIRGULU_NOKTA_YAP.
                If sendeMiyim = False Then
                    DX = DX + FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR_.Name).Value, 0)

                    ' Discount 1 is a percentage of the line total: 200 at 10% gives 20. With no
                    ' positive percentage the cell receives zero.
                    If ROW.Cells(ISKONTO_YUZDE_1.Name).Value > 0 Then
                        DX = (DX / 100) * ROW.Cells(ISKONTO_YUZDE_1.Name).Value
                        DX = FONK.AGAGA(DX)
                    Else
                        DX = 0
                    End If
                Else
                    DX = DX + ROW.Cells(TOPLAM_TUTAR_.Name).Value
                    If ROW.Cells(ISKONTO_YUZDE_1.Name).Value > 0 Then
                        DX = (DX / 100) * ROW.Cells(ISKONTO_YUZDE_1.Name).Value
                        DX = FONK.VIRGULU_NOKTA_YAP(DX)
                    Else
                        DX = 0
                    End If
                End If

                ' Discount 1 is written before the DEGER cells are read, so the later steps see
                ' it.
                ROW.Cells(ISKONTO_TUTARI_1_.Name).Value = DX

                ROW = RG_Fatura_Bilgiler.GRD_FATURA.Rows(SATIR)

                If sendeMiyim = False Then

                    ' The rate is reloaded without KDV_KAZANC_ORANI, so the PF_ORAN comparisons
                    ' below use the plain VAT rate.
                    KDV_ORANI = FONK.AGAGA(ROW.Cells(KDV.Name).Value)
                    ISKONTOLU_DEGER_KDV_DAHIL = FONK.CIFT_TIRNAK(ROW.Cells(DEGER_4.Name).Value, 0)
                    ' The net is derived from DEGER_4 as stored before this pass rewrites it: 118
                    ' at 18% gives 118 − 18 = 100.
                    ISKONTOLU_DEGER_KDV_HARIC = (ISKONTOLU_DEGER_KDV_DAHIL - ((ISKONTOLU_DEGER_KDV_DAHIL / ((100 + KDV_ORANI) / 100)) * KDV_ORANI / 100))
                    ' MSG_BILGI is called for each row with a stock code, passing quantity times
                    ' exchange rate and the DEGER_4 value from before this pass.
                    MSG_BILGI(Shared_Methods.EVRAK_DETAY_TIPI.Fatura, (VarlikSurecTipi.Komisyon), RG_Fatura_Bilgiler.K_TIP, FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0) * ROW.Cells(DOVIZ_KUR.Name).Value, (FONK.VIRGULLESTIR_NOKTALESTIR(FONK.CIFT_TIRNAK(ROW.Cells(DEGER_4.Name).Value, 0))), FONK.AGAGA(Me.PNL_FATURA.CARI_KODU), RG_Fatura_Bilgiler.G_PLASIYER)

                Else

                    KDV_ORANI = FonkForm.AGAGA(ROW.Cells(KDV.Name).Value)
                    ISKONTOLU_DEGER_KDV_DAHIL = ROW.Cells(DEGER_4.Name).Value
                    ISKONTOLU_DEGER_KDV_HARIC = (ISKONTOLU_DEGER_KDV_DAHIL - ((ISKONTOLU_DEGER_KDV_DAHIL / ((100 + KDV_ORANI) / 100)) * KDV_ORANI / 100))
                    MSG_BILGI(Shared_Methods.EVRAK_DETAY_TIPI.Fatura, (VarlikSurecTipi.Komisyon), RG_Fatura_Bilgiler.K_TIP, FONK.CIFT_TIRNAK(ROW.Cells(MIKTAR.Name).Value, 0) * ROW.Cells(DOVIZ_KUR.Name).Value, FonkForm.VIRGULLESTIR_NOKTALESTIR(ROW.Cells(DEGER_4.Name).Value), FonkForm.G_PROJE_DURUMLU, RG_Fatura_Bilgiler.G_PLASIYER)
                End If

                ' Rows whose kind contains "ORAN" and other rows follow the same decision. They
                ' differ in how they add to the running totals and in how they read DEGER_2.
                If ROW.Cells(STK_CINSI.Name).Value.ToString.Contains("ORAN") = True Then

                    ' PF_ORAN is a class member, so its value carries over from earlier rows and
                    ' earlier calls; a row recomputes when the rate differs or when an earlier row
                    ' has recomputed.
                    If PF_ORAN <> KDV_ORANI OrElse ISKONTO_DEGISTI = True OrElse ORAN_DEGISTI = True Then

                        TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER = (TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER + FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_KDV_HARIC_ISKONTOSUZ_TUTAR_.Name).Value, 0))
                        ISKONTOLU_DEGER_KDV_HARIC = FONK.CIFT_TIRNAK(ROW.Cells(DEGER_1.Name).Value, 0)

                        ISKONTOLU_DEGER_KDV_DAHIL = ROW.Cells(DEGER_2.Name).Value

                        ' Line VAT is unit VAT times quantity and replaces the extracted figure in
                        ' the cell. KDV_TOPLAMI already holds the extracted amount.
                        KDV_TUTARI = (HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(KDV_BIRIM_Fİyati_.Name).Value, 1) * HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(MIKTAR.Name).Value, 1))
                        ROW.Cells(KDV_TUTARI_.Name).Value = KDV_TUTARI
                        ' The whole running net total plus this row's VAT is added each time, so
                        ' the accumulator grows with every recomputed row.
                        TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER = (TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER + (TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER + KDV_TUTARI))

                        ' Storing the rate makes the next row with the same rate skip the
                        ' recompute, unless ISKONTO_DEGISTI is already set.
                        PF_ORAN = KDV_ORANI

                        ORAN_DEGISTI = True
                    Else

                        ' This is reached only when no earlier row has recomputed, so the
                        ' accumulator here has had nothing added to it yet.
                        ROW.Cells(DEGER_2.Name).Value = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER, 2)

                    End If
                Else

                    If PF_ORAN <> KDV_ORANI OrElse ISKONTO_DEGISTI = True OrElse ORAN_DEGISTI = True Then


                        ' When discount 3 is present, the net is derived from the gross with the
                        ' rate (118 at 18% gives 100). Otherwise it is read from the stored net
                        ' cell.
                        If ROW.Cells(ISKONTO_TUTARI_3_.Name).Value <> "" Then
                            TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER = (TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER + ((FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_TUTAR_.Name).Value, 0) / ((100 + KDV_ORANI) / 100))))
                        Else
                            TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER = (TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER + FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_KDV_HARIC_ISKONTOSUZ_TUTAR_.Name).Value, 0))
                        End If


                        ISKONTOLU_DEGER_KDV_HARIC = FONK.CIFT_TIRNAK(ROW.Cells(DEGER_1.Name).Value, 0)

                        ISKONTOLU_DEGER_KDV_DAHIL = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(DEGER_2.Name).Value, 1)

                        KDV_TUTARI = (HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(KDV_BIRIM_Fİyati_.Name).Value, 1) * HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(MIKTAR.Name).Value, 1))
                        ROW.Cells(KDV_TUTARI_.Name).Value = KDV_TUTARI

                        ' The VAT is read back from the cell just written, so it equals the
                        ' KDV_TUTARI computed two lines above.
                        TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER = (TOPLAM_KDV_DAHIL_ISKONTOSUZ_DEGER + FONK.CIFT_TIRNAK(ROW.Cells(TOPLAM_KDV_HARIC_ISKONTOSUZ_TUTAR_.Name).Value, 0)) + FONK.CIFT_TIRNAK(ROW.Cells(KDV_TUTARI_.Name).Value, 0)


                        PF_ORAN = KDV_ORANI

                        ORAN_DEGISTI = True
                    Else

                        ROW.Cells(DEGER_2.Name).Value = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(TOPLAM_KDV_HARIC_ISKONTOSUZ_DEGER, 2)

                    End If

                End If


                ' Rows whose kind contains "ORAN" add the line VAT to DEGER_3; other rows only
                ' subtract discount 3. Both happen only when the row was recomputed.
                If ROW.Cells(STK_CINSI.Name).Value.ToString.Contains("ORAN") = True Then
                    ROW.Cells(DEGER_3.Name).Value = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(ISKONTOLU_DEGER_KDV_DAHIL + If(ORAN_DEGISTI, KDV_TUTARI - ROW.Cells(ISKONTO_TUTARI_3_.Name).Value, 0), 1)
                Else
                    ROW.Cells(DEGER_3.Name).Value = (ISKONTOLU_DEGER_KDV_DAHIL - If(ORAN_DEGISTI, FONK.CIFT_TIRNAK(ROW.Cells(ISKONTO_TUTARI_3_.Name).Value, 0), 0))
                End If


                ' DEGER_4 and DEGER_5 both take the new DEGER_3, so the next call's MSG_BILGI and
                ' net derivation read this pass's result.
                ROW.Cells(DEGER_4.Name).Value = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(DEGER_3.Name).Value, 1)
                ROW.Cells(DEGER_5.Name).Value = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(ROW.Cells(DEGER_3.Name).Value, 1)



GECTIM_2:

                ROW = RG_Fatura_Bilgiler.GRD_FATURA.Rows(SATIR)
                ' Rows skipped for a blank stock code also pass through here, so the flags move on
                ' for every row.
                If ORAN_DEGISTI = True Then ISKONTO_DEGISTI = True
                ORAN_DEGISTI = False
            Next
        End If

        ' The net subtotal comes from the quantity × net unit price sums of whichever path ran.
        Dim TOP_ARA_TOP As Decimal = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(TOPLAM_NET_TUTAR, 1)
        Dim KDV_TOPLAM As Decimal = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(KDV_TOPLAMI, 1)
        ' The cargo invoice amount is read from the form's text box and added to the gross: 100 +
        ' 18 + 5 gives 123.
        Dim KARGO_FATURA_TOPLAM As Decimal = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(RG_Fatura_Bilgiler.TXT_K_F_TUTARI.Text, 1)
        Dim A_TOP_TOP As Decimal = (TOP_ARA_TOP + KDV_TOPLAM + KARGO_FATURA_TOPLAM)
        Dim S_A_TOP_TOP As Decimal = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(A_TOP_TOP, 2)

        RG_Fatura_Bilgiler.TOPLAM_FATURA_TUTAR_BRUT = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(TOP_ARA_TOP, 2)
        ' The gross and the VAT-exclusive invoice totals both receive the same net subtotal.
        RG_Fatura_Bilgiler.TOPLAM_FATURA_TUTAR_KDV_HARIC = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(TOP_ARA_TOP, 2)
        RG_Fatura_Bilgiler.TOPLAM_FATURA_TUTAR_KDV_DAHIL = S_A_TOP_TOP

        ' TOP_VERGI comes from the TXT_TOPLAM_KDV text box rather than from the VAT total computed
        ' above.
        RG_Fatura_Bilgiler.TOP_VERGI = HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(RG_Fatura_Bilgiler.TXT_TOPLAM_KDV.Text, 1), 2)

        ' The label and PF_TOPLAM show the same formatted VAT-inclusive total.
        RG_Fatura_Bilgiler.LBL_A_TOPLAM_TUTAR.Text = FonkForm.VIRGULLESTIR_NOKTALESTIR(HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(S_A_TOP_TOP, 2))
        RG_Fatura_Bilgiler.PF_TOPLAM = FonkForm.VIRGULLESTIR_NOKTALESTIR(HESAPLAMALAR.DEGERI_DEGISTIREK_HESAPLA(S_A_TOP_TOP, 2))

    End Sub
End Class

End Namespace
