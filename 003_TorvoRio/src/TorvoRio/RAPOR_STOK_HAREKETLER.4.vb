Namespace TorvoRio
    Partial Public Class RAPOR_STOK_HAREKETLER
        Inherits System.Windows.Forms.Form

        Private Sub RAPOR_STOK_HAREKETLER_Load(sender As Object, e As EventArgs)
            BASLANGIC_TARIHI.Value = Now.Date
            BITIS_TARIHI.Value = Now.Date
            STOK_KODU.Checked = True
            STOK_ADI.Text = String.Empty
            GRUBU.SelectedIndex = -1
            ' The text is cleared too, so a typed value does not remain once the selection is
            ' removed.
            GRUBU.Text = String.Empty
            EVRAK_NO.Text = String.Empty
            ANA_GRUBU.SelectedIndex = -1
            ANA_GRUBU.Text = String.Empty
            ALT_GRUBU.SelectedIndex = -1
            ALT_GRUBU.Text = String.Empty
            DEPO.SelectedIndex = -1
            DEPO.Text = String.Empty
            HAREKET_TURU.SelectedIndex = -1
            HAREKET_TURU.Text = String.Empty
            BIRIM.SelectedIndex = -1
            BIRIM.Text = String.Empty
            MARKA.SelectedIndex = -1
            MARKA.Text = String.Empty
            ACIKLAMA.Text = String.Empty
        End Sub

        Private Sub RAPOR_STOK_HAREKETLER_Paint(sender As Object, e As PaintEventArgs)

        End Sub

        Private Sub RAPOR_STOK_HAREKETLER_FormClosing(sender As Object, e As FormClosingEventArgs)
            GRID_AYARLARI_KAYDET(SabitIsimler.DB, Me, DataGridView1)
            FORM_AYARLARI_KAYDET(SabitIsimler.DB, Me)
        End Sub

        Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

        End Sub

        Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs)
            Select Case e.Button
                Case MouseButtons.Left
                    DURUM_GOSTER("")
                Case MouseButtons.Right
                    DURUM_GOSTER("")
            End Select
            ' Column 0 is hidden again on every mouse press in the grid.
            DataGridView1.Columns(0).Visible = False
        End Sub

        Private Sub DataGridView1_DataSourceChanged(sender As Object, e As EventArgs)
            ' Runs on every rebind, so column 0, the key read by DUZELT_Click, stays hidden after
            ' each listing.
            sender.Columns(0).Visible = False
        End Sub

        Private Sub DataGridView1_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            ' Widths are saved only while RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN is True; a Boolean
            ' field starts False, so nothing is saved until it is set.
            If RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN Then KOLON_AYARLARI_KAYDET(SabitIsimler.KOLONLAR, DataGridView1)
        End Sub

        Private Sub YENI_Click(sender As Object, e As EventArgs)
            ' The mode is set before ShowDialog so the entry form opens as a new movement.
            STOK_HAREKET_FISI.ISLEM = STOK_HAREKET_FISI.ISLEM_TURU.YENI
            Dim sonuc As DialogResult = STOK_HAREKET_FISI.ShowDialog()
        End Sub

        Private Sub DUZELT_Click(sender As Object, e As EventArgs)
            If DataGridView1.Rows.Count = 0 Then
            Else
                If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
                ' Rows without a key in column 0 cannot be opened.
                If DataGridView1.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
                ' Permission is checked before any database lookup.
                If KULLANICI_YETKISI(SabitIsimler.STOK_HAREKETLERI) = False Then
                    Dim sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation, PROGRAM_BASLIGI)
                Else
                    Dim ds As New DataSet
                    ' An exception here ends the edit silently, with no list refresh.
                    Try
                        ' Both branches reload the movement and stop with a message when the query
                        ' returns no rows.
                        If SabitIsimler.KAYIT_VARMI("", DataGridView1.CurrentRow.Cells(0).Value, "") Then
                            ds = DATASET_GETIR("" & DataGridView1.CurrentRow.Cells(0).Value & "")
                            If ds.Tables(0).Rows.Count = 0 Then
                                Dim sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, PROGRAM_BASLIGI)
                                Exit Sub
                            End If
                            If MsgBox("", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "") = MsgBoxResult.No Then Exit Sub
                            KAYIT_AC(SabitIsimler.STOK_FISI, ds.Tables(0).Rows(0)(""), Class_KayitGoster.MUDAHALE_TIPI.DUZELT, CInt(ds.Tables(0).Rows(0)("")))
                            LISTELE.PerformClick()
                        Else
                            ds = DATASET_GETIR("" & DataGridView1.CurrentRow.Cells(0).Value & "")
                            If ds.Tables(0).Rows.Count = 0 Then
                                Dim sonuc As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, PROGRAM_BASLIGI)
                                Exit Sub
                            End If
                            ' Editing stops when this column holds text, and that text is shown to
                            ' the user.
                            If Not ds.Tables(0).Rows(0)("") = "" Then
                                Dim sonuc As MsgBoxResult = MsgBox("" & ds.Tables(0).Rows(0)("") & "", MsgBoxStyle.Exclamation, PROGRAM_BASLIGI)
                                Exit Sub
                            End If
                            ' Answering No leaves without opening the record.
                            If MsgBox("", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "") = MsgBoxResult.No Then Exit Sub
                            KAYIT_AC(SabitIsimler.STOK_FISI, "", Class_KayitGoster.MUDAHALE_TIPI.DUZELT, CInt(ds.Tables(0).Rows(0)("")))
                            LISTELE.PerformClick()
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If
        End Sub

    End Class
End Namespace
