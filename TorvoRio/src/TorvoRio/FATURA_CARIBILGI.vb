' Copies four text fields into a new CARI_BILGILERI value when the select button is pressed.
' Cancel, F5 and select then call ESCTUS(True), closing the form calls ESCTUS(False), and F1 or F2
' call SEC_SEVKIYRI.
Namespace TorvoRio
Partial Public Class FATURA_CARIBILGI

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        ESCTUS(True)
    End Sub

    Private Sub FATURA_CARIBILGI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only this path passes False to ESCTUS.
        ESCTUS(False)
    End Sub

    Private Sub Button_Sec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sec.Click
        ' CARI_BILGILERI is assigned only here, so cancelling or closing leaves its earlier value
        ' unchanged.
        CARI_BILGILERI = New CARI_BILGILERI(Text_Unvani.Text, Text_Adres.Text, Text_VergiDairesi.Text, Text_VergiNo.Text)
        ESCTUS(True)
    End Sub

    Private Sub FATURA_CARIBILGI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F5
                ESCTUS(True)
            Case Keys.F1, Keys.F2
                SEC_SEVKIYRI()
        End Select
    End Sub

    Private Sub FATURA_CARIBILGI_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' FormKilitle runs on all four input boxes with the same arguments once the form is first
        ' displayed.
        FormKilitle(Text_Unvani, True, Color.LightCyan)
        FormKilitle(Text_Adres, True, Color.LightCyan)
        FormKilitle(Text_VergiDairesi, True, Color.LightCyan)
        FormKilitle(Text_VergiNo, True, Color.LightCyan)
    End Sub
End Class
End Namespace
