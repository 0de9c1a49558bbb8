Namespace TorvoRio
Partial Public Class ANA

    ' The e-mail verification that DOGRULA completes: the signed-in user, the verified address and the
    ' panel with the button that opens DOGRULA.
    Friend WithEvents PANEL_DOGRULAMA As New Panel With {.Dock = DockStyle.Top, .Height = 30}
    Friend WithEvents LABEL_KULLANICI As New Label With {.AutoSize = True}
    Friend WithEvents TEXT_MAIL_ADRESI As New TextBox With {.Width = 220}
    Friend WithEvents Button_Dogrula As New Button With {.Text = "E-POSTA DOĞRULA", .AutoSize = True}

    Private Sub DOGRULAMA_PANELI(sender As Object, e As EventArgs) Handles Me.Load
        LABEL_KULLANICI.Text = ElleFen.SelectionLoader.dms
        Dim SIRA As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        SIRA.Controls.AddRange({LABEL_KULLANICI, TEXT_MAIL_ADRESI, Button_Dogrula})
        PANEL_DOGRULAMA.Controls.Add(SIRA)
        Panel_Ana.Controls.Add(PANEL_DOGRULAMA)
    End Sub

    Private Sub Button_Dogrula_Click(sender As Object, e As EventArgs) Handles Button_Dogrula.Click
        My.Forms.DOGRULA.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' ARAÇLAR / RAPOR DOSYALARINI İNDİR: the report files from the vendor's FTP server.
    ''' </summary>
    Private Sub RAPOR_DOSYALARINI_INDIR(sender As Object, e As EventArgs) Handles RAPORDOSYALARINIİNDİRToolStripMenuItem.Click
        Call New FRX_DOSYA_KONTROL().FRX_DOSYA_INDIR()
    End Sub

End Class
End Namespace
