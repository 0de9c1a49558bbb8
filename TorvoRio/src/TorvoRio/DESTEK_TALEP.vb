' Collects a support request and sends it through BILDIRIM_GONDER, then reports whether it was
' accepted. Loading preselects the first notification type, and both cancel and close set Visible
' to False.
Namespace TorvoRio
Public Class DESTEK_TALEP
    Dim baglanti_class As New Class1
    Dim MSQLCRUD As New Class_MSQL

    Private Sub DESTEK_TALEP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        COMBO_BILDIRIM.SelectedIndex = 0


    End Sub
    Private Sub DESTEK_TALEP_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


        Me.Visible = False
    End Sub
    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub


    Private Sub BTN_OK_Click(sender As Object, e As EventArgs) Handles BTN_OK.Click



        Dim ACIKLAMA As String = Trim(Text_Aciklama.Text)

        ' VB string comparison treats an empty box as equal to Nothing, and an OK-only box always
        ' returns OK, so the send is skipped.
        If Text_Aciklama.Text = Nothing Then

        If MsgBox("Lütfen Destek Verin!", MsgBoxStyle.OkOnly, DEFAULT_BASLIK) = vbOK Then Exit Sub
        End If


        ' The checkbox state is sent as a byte (0, 1 or 2). A result of 1 means accepted; any
        ' other value is reported as a duplicate.
        If MSQLCRUD.BILDIRIM_GONDER(ElleFen.KullaniciID, CByte(COMBO_BILDIRIM.SelectedIndex), CByte(CInt(CheckBox_Destek.CheckState)), Text_Aciklama.Text) = 1 Then
            Dim Sonuc As MsgBoxResult = MsgBox("Destek Talebiniz Örnek Firma temsilcisine bildirilmiştir en kısa sürede size dönüş yapılacaktır!", MsgBoxStyle.OkOnly, DEFAULT_BASLIK)
        Else
            Dim Sonuc As MsgBoxResult = MsgBox("Destek talebi yinelenen verinize yapıldığından dolayı tekrar yapılamamıştır!", MsgBoxStyle.OkOnly, DEFAULT_BASLIK)
            Exit Sub

        End If

    End Sub

End Class

End Namespace
