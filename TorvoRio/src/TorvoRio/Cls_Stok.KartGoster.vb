' Loads one stock record into the STOK_GOSTER form, fills in its lookup lists, prices, VAT
' breakdown, movement statistics and picture, and can then show the form modally. Every value
' comes from a query through ElleFen.SorguDataSet. It is copied from the returned DataSet into
' control text, and several later steps read that text back with CDbl, so the FormatNumber passes
' run only after the arithmetic that depends on them. The method also sets SECILI_STOK_ID and
' RESIM_KALDIRILDI, which the rest of the class shares. Option Compare Text makes the string
' comparisons below case-insensitive, so "e" matches "E" and the placeholder texts match in any
' case.
Option Compare Text

Namespace TorvoRio
    Partial Public Class Cls_Stok

        ''' <summary>
        ''' STOK_ID picks the STOKLAR row to show. FORMU_AC decides whether the form is opened
        ''' modally at the end; when it is False, the form is only refilled. STOKKARTIGECISBUTTON
        ''' decides whether the previous and next buttons are visible.
        ''' </summary>
        Public Sub STOK_KART_BILGILERI_GOSTER(ByVal STOK_ID As Long, ByVal FORMU_AC As Boolean, ByVal STOKKARTIGECISBUTTON As Boolean)
            ' Inside this block a leading dot means STOK_GOSTER. Inner With blocks on DataRows
            ' switch the target, which is why lines inside them name STOK_GOSTER explicitly.
            With STOK_GOSTER
                Dim DT_GRUP, DT_BIRIM, DT_DEPO, DT_STOK As DataSet
                Dim GRUP, ARA_GRUP, ALT_GRUP As String
                Dim DT_ISTATISTIK As DataSet
                Dim ALIS_TOPLAM, SATIS_TOPLAM As Decimal
                Dim DT_RESIM, DT_ALT, DT_ESITLER As DataSet

                ' The label keeps the current calendar year from the local clock, and the
                ' movement-total query further down reads its filter year from this label text.
                .Label_Yil.Text = CStr(Now.Year)

                ' The combos are cleared before they are refilled, so calling the method again for
                ' another stock does not add duplicate entries. Combo_Ara_Grup is only cleared
                ' here; it is rebuilt near the end from the selected group.
                .Combo_Grup.Items.Clear()
                .Combo_AltGrup.Items.Clear()
                .Combo_Ara_Grup.Items.Clear()
                ' The blank first item lets index 0 mean "no group" when the record's GRUP is
                ' null. Combo_AltGrup gets no blank item, so its index 0 is the first group name.
                .Combo_Grup.Items.Add("")
                DT_GRUP = New DataSet
                DT_GRUP = ElleFen.SorguDataSet("SELECT GRUP_ADI FROM STOK_GRUPLARI ORDER BY GRUP_ADI")
                If DT_GRUP.Tables(0).Rows.Count > 0 Then
                    ' Both group combos are filled from the same GRUP_ADI list at this point.
                    ' Combo_AltGrup is cleared and refilled from STOK_ALT_GRUPLARI further down
                    ' once the intermediate group is known.
                    FR.COMBO_DOLDUR(.Combo_Grup, DT_GRUP, "GRUP_ADI", False, False)
                    FR.COMBO_DOLDUR(.Combo_AltGrup, DT_GRUP, "GRUP_ADI", False, False)
                End If

                .Combo_Birim.Items.Clear()
                .Combo_AltBirim.Items.Clear()
                ' Both unit combos start with a blank entry so that an empty unit value can still
                ' be shown as a list choice.
                .Combo_Birim.Items.Add("")
                .Combo_AltBirim.Items.Add("")
                DT_BIRIM = New DataSet
                DT_BIRIM = ElleFen.SorguDataSet("SELECT BIRIM_ADI FROM STOK_BIRIMLERI ORDER BY BIRIM_ADI")
                If DT_BIRIM.Tables(0).Rows.Count > 0 Then
                    FR.COMBO_DOLDUR(.Combo_Birim, DT_BIRIM, "BIRIM_ADI", False, False)
                    FR.COMBO_DOLDUR(.Combo_AltBirim, DT_BIRIM, "BIRIM_ADI", False, False)
                End If

                DT_DEPO = New DataSet
                DT_DEPO = ElleFen.SorguDataSet("SELECT DEPO_ADI FROM DEPOLAR ORDER BY DEPO_ADI")
                If DT_DEPO.Tables(0).Rows.Count > 0 Then
                    ' Only the warehouse combo is filled from DEPOLAR. The record's DEPO value is
                    ' then written into its text below.
                    FR.COMBO_DOLDUR(.cmb_Depo, DT_DEPO, "DEPO_ADI", False, False)
                End If

                ' SECILI_STOK_ID holds the same value as STOK_ID for the rest of this call. The
                ' movement-total query uses it, while the other movement queries use the STOK_ID
                ' parameter directly.
                SECILI_STOK_ID = STOK_ID
                DT_STOK = New DataSet
                DT_STOK = ElleFen.SorguDataSet("SELECT * FROM STOKLAR WHERE STOK_ID='" & STOK_ID & "'")

                ' Row 0 is read without a row-count check, so the id must match an existing
                ' STOKLAR row. These columns go through CStr without an IsDBNull test, so they are
                ' expected to be non-null.
                .Text_Kodu.Text = CStr(DT_STOK.Tables(0).Rows(0)("STOK_KODU"))
                .Text_StokAdi.Text = CStr(DT_STOK.Tables(0).Rows(0)("STOK_ADI"))
                .Text_Barkodu.Text = CStr(DT_STOK.Tables(0).Rows(0)("BARKOD"))
                .cmb_Depo.Text = CStr(DT_STOK.Tables(0).Rows(0)("DEPO"))

                GRUP = String.Empty
                ARA_GRUP = String.Empty
                ALT_GRUP = String.Empty

                If IsDBNull(DT_STOK.Tables(0).Rows(0)("GRUP")) Then
                    .Combo_Grup.SelectedIndex = 0
                Else
                    GRUP = CStr(DT_STOK.Tables(0).Rows(0)("GRUP"))
                End If
                If IsDBNull(DT_STOK.Tables(0).Rows(0)("ALT_GRUP")) Then
                    .Combo_AltGrup.SelectedIndex = 0
                Else
                    ALT_GRUP = CStr(DT_STOK.Tables(0).Rows(0)("ALT_GRUP"))
                End If
                If IsDBNull(DT_STOK.Tables(0).Rows(0)("ARA_GRUP")) Then
                    .Combo_Ara_Grup.SelectedIndex = 0
                Else
                    ARA_GRUP = CStr(DT_STOK.Tables(0).Rows(0)("ARA_GRUP"))
                End If

                ' From here to the barcode label, the record's fields are copied as text, with the
                ' same non-null expectation as above.
                .Combo_Birim.Text = CStr(DT_STOK.Tables(0).Rows(0)("BIRIM_1"))
                .Combo_AltBirim.Text = CStr(DT_STOK.Tables(0).Rows(0)("BIRIM_2"))
                .txt_OzelKod.Text = CStr(DT_STOK.Tables(0).Rows(0)("OZEL_KOD"))
                .Combo_AlisKdv.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_KDV_DAHIL"))
                .Combo_SatisKdv.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_KDV_DAHIL"))
                .Text_Kdv.Text = CStr(DT_STOK.Tables(0).Rows(0)("KDV_ORANI"))
                .Text_Stok_Aciklama.Text = CStr(DT_STOK.Tables(0).Rows(0)("ACIKLAMA"))
                .cmb_Durum.Text = CStr(DT_STOK.Tables(0).Rows(0)("DURUMU"))
                .txt_RafNo.Text = CStr(DT_STOK.Tables(0).Rows(0)("RAF_NO"))
                .Text_AlisFiyati.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1"))
                .Text_SatisFiyati.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1"))
                .Text_AlisFiyati2.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2"))
                .Text_SatisFiyati2.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2"))
                ' FormatNumber uses two decimals, a leading zero, a minus sign rather than
                ' parentheses, and digit grouping. With an en-US culture, for example, 1234.5
                ' becomes "1,234.50"; the separators follow the current culture.
                .Text_AlisFiyati.Text = FormatNumber(.Text_AlisFiyati.Text, 2, TriState.True, TriState.False, TriState.True)
                .Text_SatisFiyati.Text = FormatNumber(.Text_SatisFiyati.Text, 2, TriState.True, TriState.False, TriState.True)
                .Text_AlisFiyati2.Text = FormatNumber(.Text_AlisFiyati2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Text_SatisFiyati2.Text = FormatNumber(.Text_SatisFiyati2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Text_KritikMiktar.Text = CStr(DT_STOK.Tables(0).Rows(0)("KRITIK_MIKTAR"))
                .lbl_Barkod.Text = CStr(DT_STOK.Tables(0).Rows(0)("BARKOD"))

                ' The ESKI_ fields keep the values as they were loaded, apart from the editable
                ' text boxes. ESKI_SATIS_FIYATI keeps the raw column text, not the two-decimal
                ' form shown in Text_SatisFiyati.
                .ESKI_STOK_ADI = CStr(DT_STOK.Tables(0).Rows(0)("STOK_ADI"))
                .ESKI_STOK_KODU = CStr(DT_STOK.Tables(0).Rows(0)("STOK_KODU"))
                .ESKI_SATIS_FIYATI = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1"))

                .Text_Kodu.Text = CStr(DT_STOK.Tables(0).Rows(0)("STOK_KODU"))
                .Text_StokAdi.Text = CStr(DT_STOK.Tables(0).Rows(0)("STOK_ADI"))
                .Text_Barkodu.Text = CStr(DT_STOK.Tables(0).Rows(0)("BARKOD"))
                .cmb_Depo.Text = CStr(DT_STOK.Tables(0).Rows(0)("DEPO"))

                ' TIPI equal to 1 selects RadioButton1. Any other value selects RadioButton2.
                If CInt(DT_STOK.Tables(0).Rows(0)("TIPI")) = 1 Then
                    .RadioButton1.Checked = True
                Else
                    .RadioButton2.Checked = True
                End If

                ' The entry and exit quantities are taken from the stock row itself. They drive
                ' CircleProgress1 as the share of entries among all movement.
                If DT_STOK.Tables(0).Rows.Count = 1 Then
                    With DT_STOK.Tables(0).Rows(0)
                        STOK_GOSTER.Label_DurumGirenAdet.Text = CStr(.Item("GIRIS_MIKTARI"))
                        STOK_GOSTER.Label_DurumCikanAdet.Text = CStr(.Item("CIKIS_MIKTARI"))
                        ' There are four cases. Entries without exits give 100, exits without
                        ' entries give 0, and no movement at all gives the midpoint 50. Otherwise
                        ' the entry share is computed below.
                        If (CDbl(STOK_GOSTER.Label_DurumGirenAdet.Text) = 0) = False And CDbl(STOK_GOSTER.Label_DurumCikanAdet.Text) = 0 Then
                            STOK_GOSTER.CircleProgress1.Value = 100
                        ElseIf CDbl(STOK_GOSTER.Label_DurumGirenAdet.Text) = 0 And (CDbl(STOK_GOSTER.Label_DurumCikanAdet.Text) = 0) = False Then
                            STOK_GOSTER.CircleProgress1.Value = 0
                        ElseIf CDbl(STOK_GOSTER.Label_DurumGirenAdet.Text) = 0 And CDbl(STOK_GOSTER.Label_DurumCikanAdet.Text) = 0 Then
                            STOK_GOSTER.CircleProgress1.Value = 50
                        Else
                            ' This is the entry percentage of the total. For example, 30 in and 10
                            ' out give 100 / 40 * 30 = 75. CInt rounds halves to even, so 1 in and
                            ' 7 out give 12.5, which becomes 12.
                            STOK_GOSTER.CircleProgress1.Value = CInt(100 / (CDbl(STOK_GOSTER.Label_DurumGirenAdet.Text) + CDbl(STOK_GOSTER.Label_DurumCikanAdet.Text)) * CDbl(STOK_GOSTER.Label_DurumGirenAdet.Text))
                        End If
                    End With
                Else
                    .Label_DurumGirenAdet.Text = CStr(0)
                    .Label_DurumCikanAdet.Text = CStr(0)
                    ' This branch sets zero quantities and a neutral 50 gauge for the case where
                    ' the stock query did not return exactly one row.
                    .CircleProgress1.Value = 50
                End If

                DT_ISTATISTIK = New DataSet
                ' The result columns are read by position: 0 is the purchase amount, 1 the sale
                ' amount, 2 the purchase quantity and 3 the sale quantity. The year filter comes
                ' from Label_Yil, which is set at the top of the method.
                ' The sums always come as one row; a sum over no movement is null and reads as 0.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT SUM(ALIS_TUTARI), SUM(SATIS_TUTARI), SUM(ALIS_MIKTARI), SUM(SATIS_MIKTARI) FROM STOK_HAREKETLERI WHERE STOK_ID=" & SECILI_STOK_ID & " AND (YIL='" & .Label_Yil.Text & "' OR YIL_DEVIR='" & .Label_Yil.Text & "')")
                ' These repaints run before CircleProgress2 and CircleProgress3 receive this
                ' stock's values below. CircleProgress4 is refreshed here but never assigned in
                ' this method.
                STOK_GOSTER.CircleProgress1.Refresh()
                STOK_GOSTER.CircleProgress2.Refresh()
                STOK_GOSTER.CircleProgress3.Refresh()
                STOK_GOSTER.CircleProgress4.Refresh()
                If DT_ISTATISTIK.Tables(0).Rows.Count = 1 Then
                    With DT_ISTATISTIK.Tables(0).Rows(0)
                        STOK_GOSTER.Label_DurumAlisTutari.Text = CStr(If(IsDBNull(.Item(0)), 0, .Item(0)))
                        STOK_GOSTER.Label_DurumSatisTutari.Text = CStr(If(IsDBNull(.Item(1)), 0, .Item(1)))
                        ' The same four-way rule as the quantity gauge applies here, but to
                        ' purchase and sale amounts. For example, amounts of 200 and 600 give 100
                        ' / 800 * 200 = 25.
                        If (CDbl(STOK_GOSTER.Label_DurumAlisTutari.Text) = 0) = False And CDbl(STOK_GOSTER.Label_DurumSatisTutari.Text) = 0 Then
                            STOK_GOSTER.CircleProgress2.Value = 100
                        ElseIf CDbl(STOK_GOSTER.Label_DurumAlisTutari.Text) = 0 And (CDbl(STOK_GOSTER.Label_DurumSatisTutari.Text) = 0) = False Then
                            STOK_GOSTER.CircleProgress2.Value = 0
                        ElseIf CDbl(STOK_GOSTER.Label_DurumAlisTutari.Text) = 0 And CDbl(STOK_GOSTER.Label_DurumSatisTutari.Text) = 0 Then
                            STOK_GOSTER.CircleProgress2.Value = 50
                        Else
                            STOK_GOSTER.CircleProgress2.Value = CInt(100 / (CDbl(STOK_GOSTER.Label_DurumAlisTutari.Text) + CDbl(STOK_GOSTER.Label_DurumSatisTutari.Text)) * CDbl(STOK_GOSTER.Label_DurumAlisTutari.Text))
                        End If
                        ' The purchase and sale quantity sums for the year feed CircleProgress3
                        ' with the same rule. For example, 5 bought and 15 sold give 25.
                        STOK_GOSTER.lbl_AlisAdedi.Text = CStr(If(IsDBNull(.Item(2)), 0, .Item(2)))
                        STOK_GOSTER.lbl_SatisAdedi.Text = CStr(If(IsDBNull(.Item(3)), 0, .Item(3)))
                        If (CDbl(STOK_GOSTER.lbl_AlisAdedi.Text) = 0) = False And CDbl(STOK_GOSTER.lbl_SatisAdedi.Text) = 0 Then
                            STOK_GOSTER.CircleProgress3.Value = 100
                        ElseIf CDbl(STOK_GOSTER.lbl_AlisAdedi.Text) = 0 And (CDbl(STOK_GOSTER.lbl_SatisAdedi.Text) = 0) = False Then
                            STOK_GOSTER.CircleProgress3.Value = 0
                        ElseIf CDbl(STOK_GOSTER.lbl_AlisAdedi.Text) = 0 And CDbl(STOK_GOSTER.lbl_SatisAdedi.Text) = 0 Then
                            STOK_GOSTER.CircleProgress3.Value = 50
                        Else
                            STOK_GOSTER.CircleProgress3.Value = CInt(100 / (CDbl(STOK_GOSTER.lbl_AlisAdedi.Text) + CDbl(STOK_GOSTER.lbl_SatisAdedi.Text)) * CDbl(STOK_GOSTER.lbl_AlisAdedi.Text))
                        End If
                    End With
                Else
                    ' Without a result row the four labels fall back to 0, and the gauges keep
                    ' their earlier values.
                    .Label_DurumAlisTutari.Text = CStr(0)
                    .Label_DurumSatisTutari.Text = CStr(0)
                    .lbl_AlisAdedi.Text = CStr(0)
                    .lbl_SatisAdedi.Text = CStr(0)
                End If
                ' Formatting comes after the gauge calculations so that those calculations read
                ' the plain sums. The result is two-decimal text for both amounts and quantities.
                .Label_DurumAlisTutari.Text = FormatNumber(.Label_DurumAlisTutari.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_DurumSatisTutari.Text = FormatNumber(.Label_DurumSatisTutari.Text, 2, TriState.True, TriState.False, TriState.True)
                .lbl_AlisAdedi.Text = FormatNumber(.lbl_AlisAdedi.Text, 2, TriState.True, TriState.False, TriState.True)
                .lbl_SatisAdedi.Text = FormatNumber(.lbl_SatisAdedi.Text, 2, TriState.True, TriState.False, TriState.True)

                ' The four list prices are copied raw here. They are formatted together with the
                ' VAT figures at the end of the price section.
                .Label_Fiyatlar_AlisFiyati1.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1"))
                .Label_Fiyatlar_AlisFiyati2.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2"))
                .Label_Fiyatlar_SatisFiyati1.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1"))
                .Label_Fiyatlar_SatisFiyati2.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2"))

                Dim ALIS_KDV_DAHIL As Object = DT_STOK.Tables(0).Rows(0)("ALIS_KDV_DAHIL")
                ' An "E" value treats the stored purchase prices as including VAT. An "H" value
                ' treats them as excluding it. Any other value leaves the eight purchase VAT
                ' labels with whatever text they already had.
                If ALIS_KDV_DAHIL = "E" Then
                    ' Two-step calculation in one label. The first line stores the net price, and
                    ' the second replaces it with the VAT part, which is the gross price minus the
                    ' net. Example: price 118 and rate 18 give 118 / 1.18 = 100, so the VAT is 18
                    ' and the excluded price is 118 - 18 = 100. Later lines read the label text
                    ' back with CDbl, in the culture that wrote it, so these steps must stay in this
                    ' order.
                    .Label_Fiyatlar_AlisKdv1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1")) / CDbl(1 + DT_STOK.Tables(0).Rows(0)("KDV_ORANI") / 100))
                    .Label_Fiyatlar_AlisKdv1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1")) - CDbl(.Label_Fiyatlar_AlisKdv1.Text))
                    ' With VAT included, the stored price is itself the VAT-inclusive figure.
                    .Label_Fiyatlar_KdvliAlis1.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1"))
                    .Label_Fiyatlar_KdvsizAlis1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1")) - CDbl(.Label_Fiyatlar_AlisKdv1.Text))
                    ' The second purchase price goes through the same two-step split into net and
                    ' VAT, using the same KDV_ORANI.
                    .Label_Fiyatlar_AlisKdv2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2")) / CDbl(1 + DT_STOK.Tables(0).Rows(0)("KDV_ORANI") / 100))
                    .Label_Fiyatlar_AlisKdv2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2")) - CDbl(.Label_Fiyatlar_AlisKdv2.Text))
                    .Label_Fiyatlar_KdvliAlis2.Text = CStr(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2"))
                    .Label_Fiyatlar_KdvsizAlis2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2")) - CDbl(.Label_Fiyatlar_AlisKdv2.Text))
                Else
                    If ALIS_KDV_DAHIL = "H" Then
                        ' Without VAT included, the VAT is the stored price times the rate over
                        ' 100. For example, a price of 100 at rate 18 gives 18. The inclusive
                        ' price on the next line is then 100 + 18 = 118, and the exclusive price
                        ' is the stored 100.
                        .Label_Fiyatlar_AlisKdv1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1")) / 100 * CDbl(DT_STOK.Tables(0).Rows(0)("KDV_ORANI")))
                        .Label_Fiyatlar_KdvliAlis1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1")) + CDbl(.Label_Fiyatlar_AlisKdv1.Text))
                        .Label_Fiyatlar_KdvsizAlis1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_1")))
                        ' The second purchase price uses the same exclusive calculation. For
                        ' example, 50 at rate 8 gives a VAT of 4 and an inclusive price of 54.
                        .Label_Fiyatlar_AlisKdv2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2")) / 100 * CDbl(DT_STOK.Tables(0).Rows(0)("KDV_ORANI")))
                        .Label_Fiyatlar_KdvliAlis2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2")) + CDbl(.Label_Fiyatlar_AlisKdv2.Text))
                        .Label_Fiyatlar_KdvsizAlis2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("ALIS_FIYATI_2")))
                    End If
                End If

                ' The sale side follows the purchase rules exactly, driven by SATIS_KDV_DAHIL. An
                ' unrecognised value again leaves the sale VAT labels unchanged.
                Dim SATIS_KDV_DAHIL As Object = DT_STOK.Tables(0).Rows(0)("SATIS_KDV_DAHIL")
                If SATIS_KDV_DAHIL = "E" Then
                    ' The first line stores the net sale price and the next replaces it with the
                    ' VAT part. For example, 236 at rate 18 gives a net of 200 and a VAT of 36.
                    .Label_Fiyatlar_SatisKdv1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1")) / CDbl(1 + DT_STOK.Tables(0).Rows(0)("KDV_ORANI") / 100))
                    .Label_Fiyatlar_SatisKdv1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1")) - CDbl(.Label_Fiyatlar_SatisKdv1.Text))
                    .Label_Fiyatlar_KdvliSatis1.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1"))
                    .Label_Fiyatlar_KdvsizSatis1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1")) - CDbl(.Label_Fiyatlar_SatisKdv1.Text))
                    .Label_Fiyatlar_SatisKdv2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2")) / CDbl(1 + DT_STOK.Tables(0).Rows(0)("KDV_ORANI") / 100))
                    .Label_Fiyatlar_SatisKdv2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2")) - CDbl(.Label_Fiyatlar_SatisKdv2.Text))
                    .Label_Fiyatlar_KdvliSatis2.Text = CStr(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2"))
                    .Label_Fiyatlar_KdvsizSatis2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2")) - CDbl(.Label_Fiyatlar_SatisKdv2.Text))
                Else
                    If SATIS_KDV_DAHIL = "H" Then
                        ' Sale prices stored without VAT: for example, 200 at rate 18 gives a VAT
                        ' of 36, an inclusive price of 236 and an exclusive price of 200.
                        .Label_Fiyatlar_SatisKdv1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1")) / 100 * CDbl(DT_STOK.Tables(0).Rows(0)("KDV_ORANI")))
                        .Label_Fiyatlar_KdvliSatis1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1")) + CDbl(.Label_Fiyatlar_SatisKdv1.Text))
                        .Label_Fiyatlar_KdvsizSatis1.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_1")))
                        .Label_Fiyatlar_SatisKdv2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2")) / 100 * CDbl(DT_STOK.Tables(0).Rows(0)("KDV_ORANI")))
                        .Label_Fiyatlar_KdvliSatis2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2")) + CDbl(.Label_Fiyatlar_SatisKdv2.Text))
                        .Label_Fiyatlar_KdvsizSatis2.Text = CStr(CDbl(DT_STOK.Tables(0).Rows(0)("SATIS_FIYATI_2")))
                    End If
                End If

                ' All sixteen price labels are formatted only after every VAT line above has read
                ' its label back with CDbl. Moving this block earlier would make those reads parse
                ' formatted text.
                .Label_Fiyatlar_AlisFiyati1.Text = FormatNumber(.Label_Fiyatlar_AlisFiyati1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_AlisKdv1.Text = FormatNumber(.Label_Fiyatlar_AlisKdv1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvliAlis1.Text = FormatNumber(.Label_Fiyatlar_KdvliAlis1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvsizAlis1.Text = FormatNumber(.Label_Fiyatlar_KdvsizAlis1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_AlisFiyati2.Text = FormatNumber(.Label_Fiyatlar_AlisFiyati2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_AlisKdv2.Text = FormatNumber(.Label_Fiyatlar_AlisKdv2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvliAlis2.Text = FormatNumber(.Label_Fiyatlar_KdvliAlis2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvsizAlis2.Text = FormatNumber(.Label_Fiyatlar_KdvsizAlis2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_SatisFiyati1.Text = FormatNumber(.Label_Fiyatlar_SatisFiyati1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_SatisKdv1.Text = FormatNumber(.Label_Fiyatlar_SatisKdv1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvliSatis1.Text = FormatNumber(.Label_Fiyatlar_KdvliSatis1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvsizSatis1.Text = FormatNumber(.Label_Fiyatlar_KdvsizSatis1.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_SatisFiyati2.Text = FormatNumber(.Label_Fiyatlar_SatisFiyati2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_SatisKdv2.Text = FormatNumber(.Label_Fiyatlar_SatisKdv2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvliSatis2.Text = FormatNumber(.Label_Fiyatlar_KdvliSatis2.Text, 2, TriState.True, TriState.False, TriState.True)
                .Label_Fiyatlar_KdvsizSatis2.Text = FormatNumber(.Label_Fiyatlar_KdvsizSatis2.Text, 2, TriState.True, TriState.False, TriState.True)

                ' Each statistics label is first reset to 0 or "-". A stock without matching
                ' movements then shows these defaults rather than the previous stock's figures.
                .Label_Istk_EnSonAlisFiyat.Text = CStr(0)
                .Label_Istk_EnSonAlisTarih.Text = "-"
                .Label_Istk_EnSonSatisFiyat.Text = CStr(0)
                .Label_Istk_EnSonSatisTarih.Text = "-"
                .Label_Istk_EnYuksekSatisFiyat.Text = CStr(0)
                .Label_Istk_EnYuksekSatisTarih.Text = "-"
                .Label_Istk_ToplamAlisSayisi.Text = "0"
                .Label_Istk_EnYuksekAlisFiyat.Text = CStr(0)
                .Label_Istk_EnYuksekAlisTarih.Text = "-"
                .Label_Istk_EnDusukAlisFiyat.Text = CStr(0)
                .Label_Istk_EnDusukAlisTarih.Text = "-"
                .Label_Istk_EnDusukSatisFiyat.Text = CStr(0)
                .Label_Istk_EnDusukSatisTarih.Text = "-"
                .Label_Istk_ToplamSatisSayisi.Text = "0"
                ' The running totals for the average purchase and sale prices start at zero on
                ' each call.
                ALIS_TOPLAM = 0
                SATIS_TOPLAM = 0

                DT_ISTATISTIK = New DataSet
                ' FIRST 1 keeps only the top row of the ordering, here the newest movement with
                ' HAREKET_TURU 1, which fills the last-purchase labels. A null price or date keeps
                ' the default.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT FIRST 1 BIRIM_FIYAT, TARIH FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=1 ORDER BY TARIH DESC")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)) = False Then .Label_Istk_EnSonAlisFiyat.Text = CStr(FR.Formatla(CStr(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)), Class1.FORMATLAMATIPI.Para))
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)) = False Then .Label_Istk_EnSonAlisTarih.Text = FormatDateTime(CDate(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)), DateFormat.ShortDate)
                End If

                DT_ISTATISTIK = New DataSet
                ' The same lookup with HAREKET_TURU 2 fills the last-sale price and date.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT FIRST 1 BIRIM_FIYAT, TARIH FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=2 ORDER BY TARIH DESC")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)) = False Then .Label_Istk_EnSonSatisFiyat.Text = CStr(FR.Formatla(CStr(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)), Class1.FORMATLAMATIPI.Para))
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)) = False Then .Label_Istk_EnSonSatisTarih.Text = FormatDateTime(CDate(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)), DateFormat.ShortDate)
                End If

                DT_ISTATISTIK = New DataSet
                ' This gives the highest sale unit price and its date. When several movements
                ' share that price, the ORDER BY does not fix which one's date is shown.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT FIRST 1 BIRIM_FIYAT, TARIH FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=2 ORDER BY BIRIM_FIYAT DESC")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)) = False Then .Label_Istk_EnYuksekSatisFiyat.Text = CStr(FR.Formatla(CStr(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)), Class1.FORMATLAMATIPI.Para))
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)) = False Then .Label_Istk_EnYuksekSatisTarih.Text = FormatDateTime(CDate(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)), DateFormat.ShortDate)
                End If

                DT_ISTATISTIK = New DataSet
                ' Every purchase unit price is fetched. The average below is a plain mean of
                ' prices, not weighted by quantity: prices 10 and 20 give 15 however many units
                ' each movement had.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT BIRIM_FIYAT FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=1")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To DT_ISTATISTIK.Tables(0).Rows.Count - 1
                        ALIS_TOPLAM = ALIS_TOPLAM + CDbl(DT_ISTATISTIK.Tables(0).Rows(i).Item(0))
                    Next
                End If
                Try
                    ' The average is the total divided by the row count of the last query, so the
                    ' sum and the count come from the same result set. The Catch shows a formatted
                    ' zero when this line fails.
                    .Label_Istk_OrtalamaAlisFiyat.Text = CStr(FR.Formatla(CStr(CDbl(ALIS_TOPLAM) / DT_ISTATISTIK.Tables(0).Rows.Count), Class1.FORMATLAMATIPI.Para))
                Catch ex As Exception
                    .Label_Istk_OrtalamaAlisFiyat.Text = CStr(FR.Formatla(CStr(0), Class1.FORMATLAMATIPI.Para))
                End Try
                ' The purchase count is the number of purchase movements rows, not a quantity.
                .Label_Istk_ToplamAlisSayisi.Text = CStr(DT_ISTATISTIK.Tables(0).Rows.Count)

                DT_ISTATISTIK = New DataSet
                ' The highest purchase unit price and its date come from the same purchase
                ' movements, ordered by price descending.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT FIRST 1 BIRIM_FIYAT, TARIH FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=1 ORDER BY BIRIM_FIYAT DESC")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)) = False Then .Label_Istk_EnYuksekAlisFiyat.Text = CStr(FR.Formatla(CStr(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)), Class1.FORMATLAMATIPI.Para))
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)) = False Then .Label_Istk_EnYuksekAlisTarih.Text = FormatDateTime(CDate(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)), DateFormat.ShortDate)
                End If

                DT_ISTATISTIK = New DataSet
                ' Ascending order gives the lowest purchase unit price and its date.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT FIRST 1 BIRIM_FIYAT, TARIH FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=1 ORDER BY BIRIM_FIYAT ASC")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)) = False Then .Label_Istk_EnDusukAlisFiyat.Text = CStr(FR.Formatla(CStr(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)), Class1.FORMATLAMATIPI.Para))
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)) = False Then .Label_Istk_EnDusukAlisTarih.Text = FormatDateTime(CDate(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)), DateFormat.ShortDate)
                End If

                DT_ISTATISTIK = New DataSet
                ' Ascending order on sale movements gives the lowest sale unit price and its date.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT FIRST 1 BIRIM_FIYAT, TARIH FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=2 ORDER BY BIRIM_FIYAT ASC")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)) = False Then .Label_Istk_EnDusukSatisFiyat.Text = CStr(FR.Formatla(CStr(DT_ISTATISTIK.Tables(0).Rows(0).Item(0)), Class1.FORMATLAMATIPI.Para))
                    If IsDBNull(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)) = False Then .Label_Istk_EnDusukSatisTarih.Text = FormatDateTime(CDate(DT_ISTATISTIK.Tables(0).Rows(0).Item(1)), DateFormat.ShortDate)
                End If

                DT_ISTATISTIK = New DataSet
                ' The sale average and sale count follow the same plain-mean rule as the purchase
                ' side. For example, sales at 30, 30 and 60 give 40.
                DT_ISTATISTIK = ElleFen.SorguDataSet("SELECT BIRIM_FIYAT FROM STOK_HAREKETLERI WHERE STOK_ID=" & STOK_ID & " AND HAREKET_TURU=2")
                If DT_ISTATISTIK.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To DT_ISTATISTIK.Tables(0).Rows.Count - 1
                        SATIS_TOPLAM = SATIS_TOPLAM + CDbl(DT_ISTATISTIK.Tables(0).Rows(i).Item(0))
                    Next
                End If
                Try
                    .Label_Istk_OrtalamaSatisFiyat.Text = CStr(FR.Formatla(CStr(CDbl(SATIS_TOPLAM) / DT_ISTATISTIK.Tables(0).Rows.Count), Class1.FORMATLAMATIPI.Para))
                Catch ex As Exception
                    .Label_Istk_OrtalamaSatisFiyat.Text = CStr(FR.Formatla(CStr(0), Class1.FORMATLAMATIPI.Para))
                End Try
                .Label_Istk_ToplamSatisSayisi.Text = CStr(DT_ISTATISTIK.Tables(0).Rows.Count)

                ' Only the picture row for this stock is read, and the picture fields are cleared
                ' first so a stock without one shows nothing.
                DT_RESIM = New DataSet
                DT_RESIM = ElleFen.SorguDataSet("SELECT * FROM STOK_RESIMLERI WHERE STOK_ID=" & STOK_ID)
                .txt_ResimAdi.Text = String.Empty
                .txt_ResimAciklama.Text = String.Empty
                .Picture_StokResim.Image = Nothing
                ' The flag starts True and becomes False only after STOK_RESIM_AC returns an image.
                RESIM_KALDIRILDI = True
                ' Only exactly one picture row is used. Zero or several rows leave the name,
                ' description and image empty as cleared above.
                If DT_RESIM.Tables(0).Rows.Count = 1 Then
                    If IsDBNull(DT_RESIM.Tables(0).Rows(0)("RESIM_ADI")) = False Then .txt_ResimAdi.Text = CStr(DT_RESIM.Tables(0).Rows(0)("RESIM_ADI"))
                    If IsDBNull(DT_RESIM.Tables(0).Rows(0)("RESIM_ACIKLAMA")) = False Then .txt_ResimAciklama.Text = CStr(DT_RESIM.Tables(0).Rows(0)("RESIM_ACIKLAMA"))
                    If IsDBNull(DT_RESIM.Tables(0).Rows(0)("RESIM_YOLU")) = False Then
                        If Len(Trim(CStr(DT_RESIM.Tables(0).Rows(0)("RESIM_YOLU")))) > 0 Then
                            ' The file is located through STOK_RESIM_GORUNTULE(STOK_ID). The RESIM_YOLU
                            ' column is only checked for being non-blank.
                            Dim RESIM_DOSYASI As String = STOK_RESIM_GORUNTULE(STOK_ID)
                            ' An empty result from STOK_RESIM_GORUNTULE shows no image and leaves
                            ' the flag True.
                            If RESIM_DOSYASI <> "" Then
                                Try
                                    .Picture_StokResim.Image = STOK_RESIM_AC(RESIM_DOSYASI)
                                    RESIM_KALDIRILDI = False
                                Catch ex As Exception
                                    ' If opening the file fails, the bundled bos_resim placeholder
                                    ' is shown and the flag stays True.
                                    .Picture_StokResim.Image = My.Resources.bos_resim
                                    RESIM_KALDIRILDI = True
                                End Try
                            End If
                        End If
                    End If
                End If

                ' Combo_Kontrol runs on the combo texts as they stand here, before the saved group
                ' values are written back on the next lines.
                Combo_Kontrol(.Combo_Grup.Text)
                Combo_Kontrol(.Combo_Ara_Grup.Text)
                Combo_Kontrol(.Combo_AltGrup.Text)
                ' The group values read from the record are restored here. Null columns restore an
                ' empty text.
                .Combo_Grup.Text = GRUP
                .Combo_AltGrup.Text = ALT_GRUP
                .Combo_Ara_Grup.Text = ARA_GRUP

                DT_ALT = New DataSet
                DT_ESITLER = New DataSet
                ' The intermediate-group list depends on the main group. With no group, the combo
                ' shows the "(Grup seçiniz)" prompt on a grey background and has no items.
                If .Combo_Grup.Text = "" Then
                    .Combo_Ara_Grup.Text = "(Grup seçiniz)"
                    .Combo_Ara_Grup.BackColor = Color.WhiteSmoke
                    .Combo_Ara_Grup.SelectedIndex = -1
                    .Combo_Ara_Grup.Items.Clear()
                Else
                    ' Replace doubles any single quote for the SQL literal, so a group named A'B
                    ' is sent as 'A''B'.
                    DT_ALT = ElleFen.SorguDataSet("SELECT ARA_GRUP_ADI FROM STOK_ARA_GRUPLARI WHERE GRUP_ADI='" & Replace(.Combo_Grup.Text, "'", "''") & "'")
                    If DT_ALT.Tables(0).Rows.Count > 0 Then
                        .Combo_Ara_Grup.Items.Clear()
                        FR.COMBO_DOLDUR(.Combo_Ara_Grup, DT_ALT, "ARA_GRUP_ADI", False, False)
                        ' The index is reset before the saved ARA_GRUP text is applied. The white
                        ' background marks the combo as having choices.
                        .Combo_Ara_Grup.SelectedIndex = -1
                        .Combo_Ara_Grup.Text = ARA_GRUP
                        .Combo_Ara_Grup.BackColor = Color.FromArgb(255, 255, 255)
                    Else
                        ' A group that has no intermediate groups gets the same grey prompt as
                        ' having no group at all.
                        .Combo_Ara_Grup.Text = "(Grup seçiniz)"
                        .Combo_Ara_Grup.BackColor = Color.WhiteSmoke
                        .Combo_Ara_Grup.SelectedIndex = -1
                        .Combo_Ara_Grup.Items.Clear()
                    End If
                End If

                ' This check must follow the block above, because it reads the text that block
                ' just set. Either the prompt or an empty value blanks and greys the sub-group
                ' combo.
                If .Combo_Ara_Grup.Text = "(Grup seçiniz)" Or .Combo_Ara_Grup.Text = "" Then
                    .Combo_AltGrup.Text = String.Empty
                    .Combo_AltGrup.Text = "(Ara grup seçiniz)"
                    .Combo_AltGrup.BackColor = Color.WhiteSmoke
                    .Combo_AltGrup.SelectedIndex = -1
                    .Combo_AltGrup.Items.Clear()
                Else
                    ' Sub-groups are looked up by the intermediate-group name, with quotes doubled
                    ' the same way. This replaces the group names that Combo_AltGrup was filled
                    ' with at the top.
                    DT_ALT = ElleFen.SorguDataSet("SELECT ALT_GRUP_ADI FROM STOK_ALT_GRUPLARI WHERE ARA_GRUP_ADI='" & Replace(.Combo_Ara_Grup.Text, "'", "''") & "'")
                    If DT_ALT.Tables(0).Rows.Count > 0 Then
                        .Combo_AltGrup.Items.Clear()
                        FR.COMBO_DOLDUR(.Combo_AltGrup, DT_ALT, "ALT_GRUP_ADI", False, False)
                        .Combo_AltGrup.SelectedIndex = -1
                        .Combo_AltGrup.Text = ALT_GRUP
                        .Combo_AltGrup.BackColor = Color.FromArgb(255, 255, 255)
                    Else
                        ' An intermediate group with no sub-groups shows the "(Ara grup seçiniz)"
                        ' prompt on grey with an empty list.
                        .Combo_AltGrup.Text = "(Ara grup seçiniz)"
                        .Combo_AltGrup.BackColor = Color.WhiteSmoke
                        .Combo_AltGrup.SelectedIndex = -1
                        .Combo_AltGrup.Items.Clear()
                    End If
                End If

                ' The previous and next buttons appear only when the caller asks for
                ' stock-to-stock navigation.
                If STOKKARTIGECISBUTTON Then
                    .Button_Onceki.Visible = True
                    .Button_Sonraki.Visible = True
                Else
                    .Button_Onceki.Visible = False
                    .Button_Sonraki.Visible = False
                End If

                If FORMU_AC Then
                    ' ShowDialog blocks this method until the form is closed. When FORMU_AC is
                    ' False, the already filled form is left for the caller to show.
                    STOK_GOSTER.ShowDialog()
                End If
            End With
        End Sub

    End Class
End Namespace
