' A grid column event handler saves this form's current settings for the active user, but only
' when a flag allows it.
Namespace TorvoRio
Partial Class RAPOR_FATURA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView_KolonDegisti(sender As Object, e As System.Windows.Forms.DataGridViewColumnEventArgs)
        ' When the flag is false, the event is ignored and nothing is saved.
        If RAPOR_FATURA_HAREKETLER_GUNCELLE_IZIN Then ElleFen.FormAyarlari.Kaydet(ElleFen.GenelAyarlar.AktifKullanici, ElleFen.FormAyarlari.Oku(Me))
    End Sub
End Class
End Namespace
