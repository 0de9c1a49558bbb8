Namespace TorvoRio
Partial Public Class STOK_ANA
    Inherits System.Windows.Forms.Form

    Private Sub IzgaraHucreDegisti(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    ''' <summary>
    ''' Only the right button opens the menu; other buttons leave normal grid clicks alone.
    ''' </summary>
    Private Sub SagTikMenuGoster(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            ' e.Location is relative to the control that raised the event, and Show places it
            ' against TumDatagrid, so the menu opens at the pointer only when the event comes from
            ' that grid.
            ContextMenuStrip1.Show(TumDatagrid, e.Location)
        End If
    End Sub

    Private Sub IzgaraSutunEklendi(sender As Object, e As DataGridViewColumnEventArgs)
    End Sub

    Private Sub IzgaraSutunGenislikDegisti(sender As Object, e As DataGridViewColumnEventArgs)
    End Sub

    Private Sub YaziciYenile(sender As Object, e As EventArgs)
    End Sub

    Private Sub IzgaraHucreTiklandi(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    Private Sub IzgaraHucreCiftTiklandi(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    Private Sub IzgaraHucreDuzenlemeBitti(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    Private Sub GorunumAyarla(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
