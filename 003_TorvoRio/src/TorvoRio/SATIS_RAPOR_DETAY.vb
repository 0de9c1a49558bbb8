Namespace TorvoRio
Public Class SATIS_RAPOR_DETAY


    Private Sub SATIS_RAPOR_DETAY_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        FormAyar(sender, e, Me, dsTmp)
        Kapat(Me)
    End Sub

    Private Sub SATIS_RAPOR_DETAY_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If TUS_AYAR(e) = Keys.Escape Then
            ' Escape raises no FormClosing event, so an uncancelled FormClosingEventArgs with
            ' CloseReason.None is built to call FormAyar the same way the closing handler does.
            FormAyar(sender, New FormClosingEventArgs(CloseReason.None, False), Me, dsTmp)
            Kapat(Me)
        End If
    End Sub

    Private Sub SATIS_RAPOR_DETAY_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FORM_IZINLERI(sender, Me)
        FORM_AYAR(sender, Me, dsTmp)
        DuzeniDegistir_DataGridView(sender, DGV_FATURA, LABEL_FORMBILGI)
    End Sub

End Class
End Namespace
