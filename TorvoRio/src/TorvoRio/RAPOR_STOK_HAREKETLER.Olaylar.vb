' Event handlers for a stock-movement report form. Load resets the date range and every filter
' control. The grid handlers keep column 0 hidden and save column widths when the
' RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN flag allows it. DUZELT_Click reads the row key from column
' 0, looks the record up, asks for confirmation, opens it through SplitMenu and then re-runs the
' search with Button_Ara.PerformClick so the grid is refreshed.
Namespace TorvoRio
    Partial Public Class RAPOR_STOK_HAREKETLER
        Inherits System.Windows.Forms.Form

        Private Sub RAPOR_STOK_HAREKETLER_Load(sender As Object, e As EventArgs)
            ' Both bounds start at today, so the default range covers one day.
            DT_TARIH1.Value = Now.Date
            DT_TARIH2.Value = Now.Date
            STOK_KODU.Checked = True
            Combo_StokAdi.Text = String.Empty
            ' SelectedIndex -1 clears the selection, and Text is then cleared so an editable combo
            ' shows nothing either; the same pair repeats for each combo below.
            Combo_Grup.SelectedIndex = -1
            Combo_Grup.Text = String.Empty
            Text_IslemNo.Text = String.Empty
            Combo_AraGrup.SelectedIndex = -1
            Combo_AraGrup.Text = String.Empty
            Combo_AltGrup.SelectedIndex = -1
            Combo_AltGrup.Text = String.Empty
            DEPO.SelectedIndex = -1
            DEPO.Text = String.Empty
            Combo_IslemTuru.SelectedIndex = -1
            Combo_IslemTuru.Text = String.Empty
            BIRIM.SelectedIndex = -1
            BIRIM.Text = String.Empty
            MARKA.SelectedIndex = -1
            MARKA.Text = String.Empty
            Text_Aciklama.Text = String.Empty
        End Sub

        Private Sub RAPOR_STOK_HAREKETLER_Paint(sender As Object, e As PaintEventArgs)

        End Sub

        Private Sub RAPOR_STOK_HAREKETLER_FormClosing(sender As Object, e As FormClosingEventArgs)
            ' Both calls run during FormClosing, while the form and DGV_STOK still exist.
            ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_STOK)
            ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        End Sub

        Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

        End Sub

        Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs)
            ' Left and right clicks make the same DURUM_GOSTER call, and other buttons skip it;
            ' column 0 is hidden after every click.
            Select Case e.Button
                Case MouseButtons.Left
                    DURUM_GOSTER("")
                Case MouseButtons.Right
                    DURUM_GOSTER("")
            End Select
            DGV_STOK.Columns(0).Visible = False
        End Sub

        Private Sub DataGridView1_DataSourceChanged(sender As Object, e As EventArgs)
            ' sender is typed Object, so Columns is resolved by late binding at run time; column 0
            ' holds the key that DUZELT_Click reads, and it is hidden again after each rebind.
            sender.Columns(0).Visible = False
        End Sub

        Private Sub DataGridView1_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            ' While the flag is False, width changes are not saved.
            If RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN Then ElleFen.SelectionLoader.doz.RAPOR_STOK_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(DGV_STOK)
        End Sub

        Private Sub YENI_Click(sender As Object, e As EventArgs)
            ' The mode is set before ShowDialog so the dialog has it when it opens; the returned
            ' result is not used.
            STOK_ISLEMYAP.ISLEM_MODU = 1
            Dim sonuc As DialogResult = STOK_ISLEMYAP.ShowDialog()
        End Sub

        Private Sub DUZELT_Click(sender As Object, e As EventArgs)
            ' An empty grid makes the click do nothing.
            If DGV_STOK.Rows.Count = 0 Then
            Else
                If DGV_STOK.SelectedRows.Count = 0 Then Exit Sub
                If DGV_STOK.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
                ' When RAPOR_KAYIT_ACMA is False, only a warning is shown and no record is opened.
                If ElleFen.SelectionLoader.dof.RAPOR_KAYIT_ACMA = False Then
                    Dim sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                Else
                    Dim ds As New DataSet
                    ' An exception here ends the edit with a message, with no list refresh.
                    Try
                        ' Both branches query by the same column-0 key, stop on zero rows, ask
                        ' Yes/No, open the record in DUZELT mode and refresh the grid.
                        If ElleFen.SelectionLoader.KayitVarMi("", DGV_STOK.CurrentRow.Cells(0).Value, "") Then
                            ds = ElleFen.SorguDataSet("" & DGV_STOK.CurrentRow.Cells(0).Value & "")
                            If ds.Tables(0).Rows.Count = 0 Then
                                Dim sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, MESAJ_BASLIGI)
                                Exit Sub
                            End If
                            If MsgBox("", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "") = MsgBoxResult.No Then Exit Sub
                            ' CInt throws on a DBNull or non-numeric value; the Catch below shows
                            ' that error and the grid is not refreshed.
                            ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ds.Tables(0).Rows(0)(""), Class_KayitGoster.MUDAHALE_TIPI.DUZELT, CInt(ds.Tables(0).Rows(0)("")))
                            ' The search runs again so the grid shows the record after editing.
                            Button_Ara.PerformClick()
                        Else
                            ds = ElleFen.SorguDataSet("" & DGV_STOK.CurrentRow.Cells(0).Value & "")
                            If ds.Tables(0).Rows.Count = 0 Then
                                Dim sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, MESAJ_BASLIGI)
                                Exit Sub
                            End If
                            ' A non-empty value in this field blocks the edit, and the value is
                            ' shown in the warning.
                            If Not ds.Tables(0).Rows(0)("") = "" Then
                                Dim sonuc As MsgBoxResult = MsgBox("" & ds.Tables(0).Rows(0)("") & "", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                                Exit Sub
                            End If
                            If MsgBox("", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "") = MsgBoxResult.No Then Exit Sub
                            ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", Class_KayitGoster.MUDAHALE_TIPI.DUZELT, CInt(ds.Tables(0).Rows(0)("")))
                            Button_Ara.PerformClick()
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
                    End Try
                End If
            End If
        End Sub

    End Class
End Namespace
