Namespace TorvoRio
Partial Public Class STOK_ANA
    Inherits System.Windows.Forms.Form

    Private Sub IzgaraHucreDegisti(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_STOK.CellValueChanged
    End Sub

    ''' <summary>
    ''' Only the right button opens the menu; other buttons leave normal grid clicks alone.
    ''' </summary>
    Private Sub SagTikMenuGoster(sender As Object, e As MouseEventArgs) Handles DGV_STOK.MouseUp
        If e.Button = MouseButtons.Right Then
            ' e.Location is relative to the control that raised the event, and Show places it
            ' against DGV_STOK, so the menu opens at the pointer only when the event comes from
            ' that grid.
            ContextMenuStrip1.Show(DGV_STOK, e.Location)
        End If
    End Sub

    Private Sub IzgaraSutunEklendi(sender As Object, e As DataGridViewColumnEventArgs) Handles DGV_STOK.ColumnAdded
    End Sub

    Private Sub IzgaraSutunGenislikDegisti(sender As Object, e As DataGridViewColumnEventArgs) Handles DGV_STOK.ColumnWidthChanged
    End Sub

    Private Sub YaziciYenile(sender As Object, e As EventArgs) Handles BTN_YAZDIR.Click
    End Sub

    Private Sub IzgaraHucreTiklandi(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_STOK.CellClick
    End Sub

    Private Sub IzgaraHucreCiftTiklandi(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_STOK.CellDoubleClick
    End Sub

    Private Sub IzgaraHucreDuzenlemeBitti(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_STOK.CellEndEdit
    End Sub

    Private Sub GorunumAyarla(sender As Object, e As EventArgs) Handles MenuButton_ListeDizayn.Click
    End Sub

End Class
End Namespace
