Namespace TorvoRio
    Partial Public Class RAPOR_BANKA_BAKIYELER
        Inherits System.Windows.Forms.Form

        Dim DS As DataSet
        Dim Cmn As Class1
        Dim TUTAR_1 As String
        Dim TUTAR_2 As String
        Dim TUTAR_3 As String
        Dim TOPLAM_2 As String
        Dim TOPLAM_1 As String
        Dim TOPLAM_3 As String

        Private Sub GRID_DOLDUR(ByVal e As DataSet)
            ' The data set is kept so printing reuses exactly what is on screen.
            DS = e
            GridView1.Rows.Clear()

            ' The counts and totals are reset before the empty-result exit, so an empty query
            ' shows zeros instead of the previous listing's figures.
            LBL_KAYIT_SAYISI.Text = 0
            LBL_TOPLAM_1.Text = 0
            LBL_TOPLAM_2.Text = 0
            LBL_TOPLAM_3.Text = 0
            LBL_TUTAR_2.Text = Cmn.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)
            LBL_TUTAR_1.Text = Cmn.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)
            LBL_TUTAR_3.Text = Cmn.FORMATLA(0, Class1.FORMATLAMATIPI.PARA)

            TUTAR_1 = 0
            TUTAR_2 = 0
            TUTAR_3 = 0
            TOPLAM_2 = 0
            TOPLAM_1 = 0
            TOPLAM_3 = 0

            If DS.Tables(0).Rows.Count = 0 Then Exit Sub

            For y As Integer = 0 To DS.Tables(0).Rows.Count - 1
                With GridView1
                    Dim SIRA As Integer = .Rows.Add()
                    For I As Integer = 0 To GridView1.Columns.Count - 1
                        Dim DEGER As String = ""
                        ' Null and DBNull cells become an empty string; other values are copied as
                        ' text for every grid column whose name matches a field of the result.
                        If DS.Tables(0).Rows(y)(GridView1.Columns(I).Name).ToString = Nothing Then DEGER = "" Else DEGER = CStr(DS.Tables(0).Rows(y)(GridView1.Columns(I).Name))
                        .Rows(SIRA).Cells(I).Value = DEGER

                        If GridView1.Columns(I).Name = "" Then
                            .Rows(SIRA).Cells(I).Value = Cmn.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                            .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If
                        If GridView1.Columns(I).Name = "" Then
                            .Rows(SIRA).Cells(I).Value = Cmn.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                            .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If
                        If GridView1.Columns(I).Name = "" Then
                            .Rows(SIRA).Cells(I).Value = Cmn.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA)
                            .Columns(I).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If
                        If GridView1.Columns(I).Name = "" Then
                            ' The sign of the balance decides how the row is marked, so this cell
                            ' must hold a number for CDbl to succeed.
                            If Math.Sign(CDbl(DEGER)) = -1 Then
                                .Rows(SIRA).Cells(I).Value = ""
                                ' Rows(y) is the row just added, because the grid was cleared
                                ' first and rows are appended in result order. A negative balance
                                ' turns the whole row red.
                                GridView1.Rows(y).DefaultCellStyle.ForeColor = Color.Red
                            End If
                            If Math.Sign(CDbl(DEGER)) = 1 Then .Rows(SIRA).Cells(I).Value = ""
                        End If
                    Next
                End With
            Next

            ' The totals are computed from the data set, not from the formatted grid cells, so the
            ' display formatting does not affect the sums.
            If DS.Tables(0).Rows.Count > 0 Then
                TOPLAM_1 = TOPLAM_HESAPLA(DS, "", "")
                TOPLAM_2 = TOPLAM_HESAPLA(DS, "", "")
                TOPLAM_3 = TOPLAM_HESAPLA(DS, "", "")
                TUTAR_1 = TOPLAM_HESAPLA(DS, "", "")
                TUTAR_2 = TOPLAM_HESAPLA(DS, "", "")
                TUTAR_3 = TOPLAM_HESAPLA(DS, "", "")

                LBL_KAYIT_SAYISI.Text = GridView1.Rows.Count
                LBL_TOPLAM_1.Text = TOPLAM_1
                LBL_TOPLAM_2.Text = TOPLAM_2
                LBL_TOPLAM_3.Text = TOPLAM_3
                LBL_TUTAR_1.Text = Cmn.FORMATLA(TUTAR_1, Class1.FORMATLAMATIPI.PARA)
                LBL_TUTAR_2.Text = Cmn.FORMATLA(TUTAR_2, Class1.FORMATLAMATIPI.PARA)
                LBL_TUTAR_3.Text = Cmn.FORMATLA(TUTAR_3, Class1.FORMATLAMATIPI.PARA)
            End If

            ' Nothing is preselected, so the detail action only acts on a cell the user picks.
            GridView1.ClearSelection()
        End Sub

        Private Sub BTN_LISTELE_Click(ByVal e As Object, ByVal m As System.EventArgs)
            Dim DURUM As String = ""
            If CMB_DURUM.Text = "" Then DURUM = ""
            If CMB_DURUM.Text = "" Then DURUM = ""

            Dim AKTIF As String = ""
            If CMB_AKTIFLIK.SelectedIndex = 0 Then
                AKTIF = ""
            ElseIf CMB_AKTIFLIK.SelectedIndex = 1 Then
                AKTIF = ""
            ElseIf CMB_AKTIFLIK.SelectedIndex = 2 Then
                AKTIF = ""
            End If

            Dim VERI As DataSet = New DataSet
            ' The form is locked only while the data is fetched and the grid is filled.
            FORM_BEKLET(Me, True)
            VERI = VERI_KATMANI.BANKA_BAKIYELERI_GETIR(TXT_FILTRE_1.Text, TXT_FILTRE_2.Text, TXT_FILTRE_3.Text, TXT_FILTRE_4.Text, TXT_FILTRE_5.Text, CMB_PARA_BIRIMI.Text, DURUM, AKTIF)
            GRID_DOLDUR(VERI)
            FORM_BEKLET(Me, False)
        End Sub

        Private Sub RAPOR_BANKA_BAKIYELER_Load(ByVal e As Object, ByVal m As System.EventArgs)

            TicariFormuAyarla(Me, False)
            SOZLESMELI_PERSONEL_FILTRELE(KULLANICI, Me, GridView1)
            YAZICI_LİSTELE(KULLANICI, Me)
            LBL_DONEM_FILTRELE(KULLANICI, GridView1)

            If RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = True Then
                Tarihsel_Veri_filtrele(GridView1, Nothing)
                ' The permission flag is consumed here, so the historical filter applies only on
                ' this load.
                RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = False
            End If
            Dim DVRSN As DataSet = New DataSet

            DVRSN = BIRLESIM_DVRN("SELECT * FROM TANIMLAR")

            CMB_PARA_BIRIMI.Items.Clear()
            ' A blank first entry is added, so index 0 means no currency filter.
            CMB_PARA_BIRIMI.Items.Add("")
            If DVRSN.Tables(0).Rows.Count > 0 Then
                Cmn.COMBO_DOLDUR(CMB_PARA_BIRIMI, DVRSN, "", False, False)
            End If
            ' The selection is set even when the definitions table is empty, and the blank entry
            ' keeps index 0 valid.
            CMB_PARA_BIRIMI.SelectedIndex = 0

            CMB_DURUM.Items.Clear()
            CMB_DURUM.Items.Add("")
            If DVRSN.Tables(0).Rows.Count > 0 Then
                Cmn.COMBO_DOLDUR(CMB_DURUM, DVRSN, "", False, False)
            End If
            CMB_DURUM.SelectedIndex = 0

            CMB_AKTIFLIK.SelectedIndex = 0
        End Sub

        Private Sub GRID_DETAY_Click(ByVal e As System.Object, ByVal m As System.EventArgs)

            If GridView1.Rows.Count = 0 Then Exit Sub
            If GridView1.SelectedCells.Count = 0 Then Return
            If GridView1.SelectedCells(0).Value = Nothing Then Return

            If YETKILER.BANKA_HAREKETLERI = False Then
                MsgBox("", MsgBoxStyle.OkOnly)
            Else
                Dim DVRSN As DataSet = New DataSet
                ' Single quotes are doubled before the selected value is placed in the query text.
                DVRSN = BIRLESIM_DVRN(CStr("" & Replace(GridView1.SelectedCells(0).Value & "", "'", "''") & ""))

                If DVRSN.Tables(0).Rows.Count = 0 Then
                    MsgBox("", MsgBoxStyle.OkOnly)
                Else
                    ' The selected value must convert to an integer. The lookup above only
                    ' confirms that a matching record exists.
                    Banka.HAREKETLERI_AC(CInt(GridView1.SelectedCells(0).Value), False, False)
                End If
            End If
        End Sub

        Private Sub TEMIZLE_Click(ByVal e As System.Object, ByVal m As System.EventArgs)
            TXT_FILTRE_1.Text = ""
            TXT_FILTRE_3.Text = ""
            TXT_FILTRE_4.Text = ""
            ' The index is reset before the text is cleared, so the combo ends blank with its
            ' first entry selected.
            CMB_PARA_BIRIMI.SelectedIndex = 0
            CMB_PARA_BIRIMI.Text = ""
            TXT_FILTRE_2.Text = ""
            TXT_FILTRE_5.Text = ""
            CMB_AKTIFLIK.SelectedIndex = 0
            CMB_AKTIFLIK.Text = ""
            CMB_DURUM.SelectedIndex = 0
            CMB_DURUM.Text = ""
        End Sub

        Private Sub YAZDIR_Click(ByVal e As System.Object, ByVal m As System.EventArgs)
            ' DS stays Nothing until the first listing, so printing does nothing before that.
            If DS Is Nothing Then Exit Sub

            If DS.Tables(0).Rows.Count = 0 Then Return

            If YETKILER.RAPOR_YAZDIR = False Then
                MsgBox("", MsgBoxStyle.OkOnly)
            Else
                Dim DEGER_GONDER As List(Of String) = New List(Of String)

                ' The report reads these values by position. Their order, including the second
                ' amount coming before the first, must match the report layout.
                DEGER_GONDER.Add(GridView1.Rows.Count)
                DEGER_GONDER.Add(LBL_TOPLAM_1.Text)
                DEGER_GONDER.Add(LBL_TOPLAM_2.Text)
                DEGER_GONDER.Add(Cmn.FORMATLA(LBL_TUTAR_2.Text, Class1.FORMATLAMATIPI.PARA))
                DEGER_GONDER.Add(Cmn.FORMATLA(LBL_TUTAR_1.Text, Class1.FORMATLAMATIPI.PARA))
                DEGER_GONDER.Add(LBL_TOPLAM_3.Text)
                DEGER_GONDER.Add(Cmn.FORMATLA(LBL_TUTAR_3.Text, Class1.FORMATLAMATIPI.PARA))

                RAPORLAYICI.RAPOR_GOSTER(DS, "", Format(Now, ""), DEGER_GONDER, "", AYARLAR.ISLEMLER_YAZICI, CInt(AYARLAR.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, AYARLAR.ISLEMLER_YAZDIRMA_TERCIH, Nothing, Nothing)
            End If
        End Sub
    End Class
End Namespace
