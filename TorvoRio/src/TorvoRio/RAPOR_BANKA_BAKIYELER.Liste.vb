' Lists bank account balances in a grid and shows summary counts and totals under it. Clicking the
' list button reads the filter boxes, locks the form, runs the balance report query and passes the
' result to GRID_DOLDUR. GRID_DOLDUR stores that DataSet in DS, so printing works only after a
' listing has been done, and it prints the last result listed. The detail click opens the
' movements of the account in the selected cell. The load handler fills the filter combos from
' TANIMLAR.
Namespace TorvoRio
    Partial Public Class RAPOR_BANKA_BAKIYELER
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Holds the last DataSet shown. It stays Nothing until the first listing, and YAZDIR_Click
        ''' checks for that.
        ''' </summary>
        Dim DS As DataSet
        Dim Cmn As Class1
        Dim TUTAR_1 As String
        Dim TUTAR_2 As String
        Dim TUTAR_3 As String
        Dim TOPLAM_2 As String
        Dim TOPLAM_1 As String
        Dim TOPLAM_3 As String

        ''' <summary>
        ''' Rebuilds the grid from the first table of the DataSet. Each grid column is filled from
        ''' the data column with the same name, so every grid column name must exist in the table or
        ''' the row lookup throws.
        ''' </summary>
        Private Sub GRID_DOLDUR(ByVal e As DataSet)
            DS = e
            DGV_BANKA.Rows.Clear()

            ' Resets every summary label before the empty check, so an empty result leaves zeros
            ' instead of the previous figures.
            LBL_LISTELENENKAYIT.Text = 0
            LBL_ALACAKLICARISAYISI.Text = 0
            LBL_BORCLUCARISAYISI.Text = 0
            LBL_BAKIYESIZCARISAYISI.Text = 0
            LBL_TOPLAMALACAK.Text = CLS1.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)
            LBL_TOPLAMBORC.Text = CLS1.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)
            LBL_CARIBAKIYE.Text = CLS1.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)

            ' These String fields hold numbers, so 0 is stored through an implicit conversion.
            TUTAR_1 = 0
            TUTAR_2 = 0
            TUTAR_3 = 0
            TOPLAM_2 = 0
            TOPLAM_1 = 0
            TOPLAM_3 = 0

            If DS.Tables(0).Rows.Count = 0 Then Exit Sub

            For y As Integer = 0 To DS.Tables(0).Rows.Count - 1
                With DGV_BANKA
                    Dim SIRA As Integer = .Rows.Add()
                    For I As Integer = 0 To DGV_BANKA.Columns.Count - 1
                        Dim DEGER As String = ""
                        ' A DBNull value's ToString equals Nothing under VB string comparison, so
                        ' null cells become an empty string instead of failing in CStr.
                        If DS.Tables(0).Rows(y)(DGV_BANKA.Columns(I).Name).ToString = Nothing Then DEGER = "" Else DEGER = CStr(DS.Tables(0).Rows(y)(DGV_BANKA.Columns(I).Name))
                        .Rows(SIRA).Cells(I).Value = DEGER

                        ' Money columns are matched by name, formatted as currency and right
                        ' aligned. Setting the column style again for every row repeats work but
                        ' does not change the result.
                        If DGV_BANKA.Columns(I).Name = "" Then
                            .Rows(SIRA).Cells(I).Value = CLS1.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                            .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If
                        If DGV_BANKA.Columns(I).Name = "" Then
                            .Rows(SIRA).Cells(I).Value = CLS1.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                            .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If
                        If DGV_BANKA.Columns(I).Name = "" Then
                            .Rows(SIRA).Cells(I).Value = CLS1.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                            .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If
                        If DGV_BANKA.Columns(I).Name = "" AndAlso DEGER <> "" Then
                            ' The sign of the balance decides how the row is marked; a null balance,
                            ' left empty above, has no sign and marks nothing.
                            If Math.Sign(CDbl(DEGER)) = -1 Then
                                .Rows(SIRA).Cells(I).Value = ""
                                DGV_BANKA.Rows(y).DefaultCellStyle.ForeColor = Color.Red
                            End If
                            If Math.Sign(CDbl(DEGER)) = 1 Then .Rows(SIRA).Cells(I).Value = ""
                        End If
                    Next
                End With
            Next

            If DS.Tables(0).Rows.Count > 0 Then
                ' The three TOPLAM values go to the count labels unformatted. The three TUTAR
                ' values are formatted as money below.
                TOPLAM_1 = KOLON_TOPLAMI(DS, "", "")
                TOPLAM_2 = KOLON_TOPLAMI(DS, "", "")
                TOPLAM_3 = KOLON_TOPLAMI(DS, "", "")
                TUTAR_1 = KOLON_TOPLAMI(DS, "", "")
                TUTAR_2 = KOLON_TOPLAMI(DS, "", "")
                TUTAR_3 = KOLON_TOPLAMI(DS, "", "")

                LBL_LISTELENENKAYIT.Text = DGV_BANKA.Rows.Count
                LBL_ALACAKLICARISAYISI.Text = TOPLAM_1
                LBL_BORCLUCARISAYISI.Text = TOPLAM_2
                LBL_BAKIYESIZCARISAYISI.Text = TOPLAM_3
                LBL_TOPLAMBORC.Text = CLS1.FORMATLA(TUTAR_1, Class1.FORMATLAMATIPI.PARA)
                LBL_TOPLAMALACAK.Text = CLS1.FORMATLA(TUTAR_2, Class1.FORMATLAMATIPI.PARA)
                LBL_CARIBAKIYE.Text = CLS1.FORMATLA(TUTAR_3, Class1.FORMATLAMATIPI.PARA)
            End If

            ' Clears the selection the grid makes after filling, so no row looks selected by
            ' default.
            DGV_BANKA.ClearSelection()
        End Sub

        ''' <summary>
        ''' Turns the combo choices into the status and active parameters of the query. A filter
        ''' index outside 0 to 2 keeps AKTIF at its initial value.
        ''' </summary>
        Private Sub BTN_LISTELE_Click(ByVal e As Object, ByVal m As System.EventArgs)
            Dim DURUM As String = ""
            If Combo_Durum.Text = "" Then DURUM = ""
            If Combo_Durum.Text = "" Then DURUM = ""

            Dim AKTIF As String = ""
            If Combo_Filtre.SelectedIndex = 0 Then
                AKTIF = ""
            ElseIf Combo_Filtre.SelectedIndex = 1 Then
                AKTIF = ""
            ElseIf Combo_Filtre.SelectedIndex = 2 Then
                AKTIF = ""
            End If

            Dim VERI As DataSet = New DataSet
            ' The lock and unlock calls wrap both the query and the grid fill, so the form stays
            ' locked while rows are being added.
            ElleFen.SelectionLoader.FormKilitle(Me, True)
            VERI = ElleFen.SelectionLoader.dpb.RAPOR___BANKA_BAKIYELER_LISTESI_QUERY(Text_Kodu.Text, Text_HesapAdi.Text, Text_BankaAdi.Text, Text_HesapNo.Text, Text_IBANNo.Text, Combo_HesapTuru.Text, DURUM, AKTIF)
            GRID_DOLDUR(VERI)
            ElleFen.SelectionLoader.FormKilitle(Me, False)
        End Sub

        Private Sub RAPOR_BANKA_BAKIYELER_Load(ByVal e As Object, ByVal m As System.EventArgs)

            ElleFen.SelectionLoader.FormEfekt(Me, False)
            ElleFen.SelectionLoader.dor.FORM_ACILIRKEN(Me, DGV_BANKA)
            ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
            ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_BANKA)

            ' A set flag clears any bound data source and is then consumed, so this clearing
            ' happens once for each time the flag is set.
            If RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = True Then
                DGV_BANKA.DataSource = Nothing
                RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = False
            End If
            Dim DVRSN As DataSet = New DataSet

            ' One TANIMLAR result feeds both combos, each filtered by its own COMBO_DOLDUR
            ' arguments.
            DVRSN = ElleFen.SorguDataSet("SELECT * FROM TANIMLAR")

            Combo_HesapTuru.Items.Clear()
            ' A first item is added before the loaded ones, so SelectedIndex 0 is valid even when
            ' TANIMLAR returns no rows.
            Combo_HesapTuru.Items.Add("")
            If DVRSN.Tables(0).Rows.Count > 0 Then
                CLS1.COMBO_DOLDUR(Combo_HesapTuru, DVRSN, "", False, False)
            End If
            Combo_HesapTuru.SelectedIndex = 0

            Combo_Durum.Items.Clear()
            Combo_Durum.Items.Add("")
            If DVRSN.Tables(0).Rows.Count > 0 Then
                CLS1.COMBO_DOLDUR(Combo_Durum, DVRSN, "", False, False)
            End If
            Combo_Durum.SelectedIndex = 0

            Combo_Filtre.SelectedIndex = 0
        End Sub

        ''' <summary>
        ''' Only the first selected cell is used, and its value must be an account code that CInt
        ''' can convert, or opening the movements throws.
        ''' </summary>
        Private Sub GRID_DETAY_Click(ByVal e As System.Object, ByVal m As System.EventArgs)

            If DGV_BANKA.Rows.Count = 0 Then Exit Sub
            If DGV_BANKA.SelectedCells.Count = 0 Then Return
            If DGV_BANKA.SelectedCells(0).Value = Nothing Then Return

            ' Without the bank screen permission only a message is shown and nothing is queried.
            If ElleFen.SelectionLoader.dof.BANKA_EKRANI = False Then
                MsgBox("", MsgBoxStyle.OkOnly)
            Else
                Dim DVRSN As DataSet = New DataSet
                ' Single quotes in the cell value are doubled before it is placed inside the SQL
                ' text, so a quote stays part of the literal.
                DVRSN = ElleFen.SorguDataSet(CStr("" & Replace(DGV_BANKA.SelectedCells(0).Value & "", "'", "''") & ""))

                If DVRSN.Tables(0).Rows.Count = 0 Then
                    MsgBox("", MsgBoxStyle.OkOnly)
                Else
                    ' Movements are opened only when the lookup query returns a row for the
                    ' selected code.
                    Banka.HAREKETLERI_AC(CInt(DGV_BANKA.SelectedCells(0).Value), False, False)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Resets only the filter inputs. The grid, the labels and DS keep the last listing.
        ''' </summary>
        Private Sub TEMIZLE_Click(ByVal e As System.Object, ByVal m As System.EventArgs)
            Text_Kodu.Text = ""
            Text_BankaAdi.Text = ""
            Text_HesapNo.Text = ""
            ' The index is set first and the text cleared after, so the combo ends with an item
            ' selected and the shown text replaced.
            Combo_HesapTuru.SelectedIndex = 0
            Combo_HesapTuru.Text = ""
            Text_HesapAdi.Text = ""
            Text_IBANNo.Text = ""
            Combo_Filtre.SelectedIndex = 0
            Combo_Filtre.Text = ""
            Combo_Durum.SelectedIndex = 0
            Combo_Durum.Text = ""
        End Sub

        Private Sub YAZDIR_Click(ByVal e As System.Object, ByVal m As System.EventArgs)
            If DS Is Nothing Then Exit Sub

            ' A listing that returned no rows leaves DS set but empty, so this second check is
            ' also needed.
            If DS.Tables(0).Rows.Count = 0 Then Return

            If ElleFen.SelectionLoader.dof.RAPOR_YAZDIR = False Then
                MsgBox("", MsgBoxStyle.OkOnly)
            Else
                Dim DEGER_GONDER As List(Of String) = New List(Of String)

                ' The print routine reads these values by position: row count, creditor count,
                ' debtor count, total credit, total debt, zero-balance count, balance. The money
                ' labels are formatted again as they are added.
                DEGER_GONDER.Add(DGV_BANKA.Rows.Count)
                DEGER_GONDER.Add(LBL_ALACAKLICARISAYISI.Text)
                DEGER_GONDER.Add(LBL_BORCLUCARISAYISI.Text)
                DEGER_GONDER.Add(CLS1.FORMATLA(LBL_TOPLAMALACAK.Text, Class1.FORMATLAMATIPI.PARA))
                DEGER_GONDER.Add(CLS1.FORMATLA(LBL_TOPLAMBORC.Text, Class1.FORMATLAMATIPI.PARA))
                DEGER_GONDER.Add(LBL_BAKIYESIZCARISAYISI.Text)
                DEGER_GONDER.Add(CLS1.FORMATLA(LBL_CARIBAKIYE.Text, Class1.FORMATLAMATIPI.PARA))

                ' The printer, the number of copies and the print preference come from the shared
                ' settings, so printing follows those settings and not any choice made on this
                ' form.
                ElleFen.SelectionLoader.doq.SplitMenu(DS, "", Format(Now, ""), DEGER_GONDER, "", ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, Nothing)
            End If
        End Sub
    End Class
End Namespace
