Namespace TorvoRio
Partial Class RAPOR_CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs during FormClosing, before the controls are disposed, so the grid and window state can
    ''' still be read here. Another handler can still cancel the close, but by then these settings
    ''' have already been saved.
    ''' </summary>
    Private Sub RAPOR_CARI_HAREKETLER_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        Ayarlar.GridAyarlariniKaydet(Me)
        ' Me.Name is the form's Name property, so renaming the form in the designer changes the
        ' value passed here.
        Ayarlar.FormAyarlariniKaydet(Me, Me.Name)
    End Sub
End Class
End Namespace
