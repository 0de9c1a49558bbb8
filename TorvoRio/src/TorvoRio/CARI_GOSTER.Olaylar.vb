' Maps key releases to actions: F5, F8 and Alt+S each pass a generated value to BARKODBEDEL, while
' Escape and form closing call FormKapaniyor with True and False respectively.
Namespace TorvoRio
Partial Public Class CARI_GOSTER
    Inherits System.Windows.Forms.Form

    Private Sub CARI_GOSTER_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Call FormKapaniyor(Me, False)
    End Sub

    ''' <summary>
    ''' Also runs on each entry into TabPage2; the body is empty.
    ''' </summary>
    Private Sub CARI_GOSTER_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown, TabPage2.Enter

    End Sub

    Private Sub CARI_GOSTER_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        If KeyAsDeger(e) = Keys.F5 Then Call BARKODBEDEL(BarkodSistemi.OtomatikBarkod_Uret(Me))


        If KeyAsDeger(e) = Keys.F8 Then Call BARKODBEDEL(BarkodSistemi.SiraliBarkod_Uret(Me))

        If KeyAsDeger(e) = Keys.Escape Then Call FormKapaniyor(Me, True)

        ' The comparison binds before And, so S pressed without Alt does nothing.
        If e.Alt And KeyAsDeger(e) = Keys.S Then Call BARKODBEDEL(PictureResimGetir_Eskiurun(Me))

    End Sub
End Class

End Namespace
