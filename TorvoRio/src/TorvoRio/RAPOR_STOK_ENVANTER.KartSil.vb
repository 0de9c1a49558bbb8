' Deletes the stock card behind the selected grid row once it is found and the user confirms, then
' reruns the search, and saves the grid layout when a column is resized and saving is allowed.
Namespace TorvoRio
Partial Public Class RAPOR_STOK_ENVANTER
    Inherits System.Windows.Forms.Form

    Dim bee As Cls_Stok

    Private Sub ToolStripMenuItem4_Click_1(sender As Object, e As EventArgs)
        Dim ibaris As Integer = DGV_STOK.Rows.Count
        If ibaris = 0 Then Exit Sub


        ' The key is read from column index 4, and the delete reads the same cell again.
        Dim evle As Boolean = STK_STOK_KARTI_GENEL_VARMI(DGV_STOK.CurrentRow.Cells(4).Value)

        If evle = False Then
            MsgBox("Kullan it. Evle stok kart kayd  bulunamad !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
            Exit Sub
        End If

        If MsgBox("Harekete ait evle stok kart siliniyor. Onayl yor musunuz ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, MESAJ_BASLIGI) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try

            Dim sonuc As Boolean = Stok.EVRAK_STOK_KARTI_SIL(CLng(DGV_STOK.CurrentRow.Cells(4).Value))
            ' A False result leaves without a message and skips the refresh.
            If sonuc = False Then Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
            Exit Sub
        End Try


        MsgBox("Evle stok kart silindi!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
        Button_Ara.PerformClick()
    End Sub

    Private Sub STOK_HAREKETI_GRID_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
        ' Layout is saved only while the permission flag is True.
        If RAPOR_STOK_ENVANTER_GUNCELLE_IZIN = True Then ElleFen.SelectionLoader.doz.RAPOR_STOK_ENVANTER_LISTESI_DIZAYN_GUNCELLE(DGV_STOK)
    End Sub
End Class
End Namespace
