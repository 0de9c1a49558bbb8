Namespace TorvoRio
Partial Public Class RAPOR_STOK_ENVANTER
    Inherits System.Windows.Forms.Form

    Dim bee As Cls_Stok

    Private Sub ToolStripMenuItem4_Click_1(sender As Object, e As EventArgs)
        Dim ibaris As Integer = STOK_HAREKETI_GRID.Rows.Count
        ' With no rows there is no current row to read from, so stop before the lookup.
        If ibaris = 0 Then Exit Sub


        ' Column 4 of the selected movement gives the key for both the existence check and the
        ' delete.
        Dim evle As Boolean = STK_STOK_KARTI_GENEL_VARMI(STOK_HAREKETI_GRID.CurrentRow.Cells(4).Value)

        If evle = False Then
            MsgBox("Kullan it. Evle stok kart kayd  bulunamad !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Mesaj_Baslik)
            Exit Sub
        End If

        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete the card.
        If MsgBox("Harekete ait evle stok kart siliniyor. Onayl yor musunuz ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Mesaj_Baslik) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try

            Dim sonuc As Boolean = bee.EVRAK_STOK_KARTI_SIL(CLng(STOK_HAREKETI_GRID.CurrentRow.Cells(4).Value))

        Catch ex As Exception
        End Try


        MsgBox("Evle stok kart silindi!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Mesaj_Baslik)
        Call TreeYap()
    End Sub

    Private Sub STOK_HAREKETI_GRID_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
        ' Saves the column layout only when the update permission flag is set.
        If RAPOR_STOK_ENVANTER_GUNCELLE_IZIN = True Then Call GridArrangeColumn(BAGLANTI_SISTEM, STOK_HAREKETI_GRID)
    End Sub
End Class
End Namespace
