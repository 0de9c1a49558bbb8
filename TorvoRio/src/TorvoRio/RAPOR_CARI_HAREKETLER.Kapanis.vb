' On closing, passes the form and its DGV_CARI grid to dor.FORM_KAPANIRKEN, then the form alone to
' FORM_KAPANIRKEN_AYARLAR.
Namespace TorvoRio
Partial Class RAPOR_CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private Sub RAPOR_CARI_HAREKETLER_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_CARI)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
    End Sub
End Class
End Namespace
