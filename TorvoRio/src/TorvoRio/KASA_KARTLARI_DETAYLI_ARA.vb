' Dialog for search input: searching passes the whole form to
' FORMLARDAKI_TUM_BILGILERI_VERIYE_CEVIR, then closes with OK; cancelling closes without setting a
' result.
Namespace TorvoRio
Public Class KASA_KARTLARI_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click

        Call FORMLARDAKI_TUM_BILGILERI_VERIYE_CEVIR(Me)

        ' Set before closing so ShowDialog's caller receives OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        ' No DialogResult is set, so ShowDialog returns Cancel.
        Me.Close()
        Exit Sub
    End Sub

    Private Sub KASA_KARTLARI_DETAYLI_ARA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the dialog above other windows.
        Me.TopMost = True
    End Sub
End Class
End Namespace
