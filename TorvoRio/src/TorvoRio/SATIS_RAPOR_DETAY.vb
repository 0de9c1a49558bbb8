Namespace TorvoRio
Public Class SATIS_RAPOR_DETAY


    ''' <summary>
    ''' Runs the same settings call that Escape triggers in the KeyUp handler, then hides the form;
    ''' e.Cancel is left unchanged.
    ''' </summary>
    Private Sub SATIS_RAPOR_DETAY_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        Me.Hide()
    End Sub

    Private Sub SATIS_RAPOR_DETAY_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            ' Hiding raises no FormClosing event, so the settings are saved here as the closing handler
            ' saves them.
            ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
            Me.Hide()
        End If
    End Sub

    Private Sub SATIS_RAPOR_DETAY_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Disabling the form also disables every child control, so DGV_FATURA stays inert unless
        ' dof.RAPOR_GORME is True when Load runs.
        Me.Enabled = ElleFen.SelectionLoader.dof.RAPOR_GORME
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        ' The grid is configured after the form-level opening settings have been applied.
        ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_FATURA)
    End Sub

End Class
End Namespace
