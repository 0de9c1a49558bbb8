' Form whose cancel button closes it, and whose check-edit button copies KUR into Anker before
' opening CEK_SENET_EKBILGI modally.
Namespace TorvoRio
Partial Public Class FATURA_ISLEM_EKLE

    Dim islem As New Cls_Fatura

    Public FATURA_ISLEM_EKLE_SECIM As Cls_Fatura.FATURA_ISLEM_EKLE_ISLEM_TIPI

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Close()
    End Sub

    Private Sub FATURA_ISLEM_EKLE_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button_CekDuzenle_Click(sender As Object, e As EventArgs) Handles Button_CekDuzenle.Click
        Anker = KUR
        ' ShowDialog blocks until CEK_SENET_EKBILGI closes, so Anker already holds KUR while that
        ' dialog is open.
        Dim GidilenSayfa As DialogResult = CEK_SENET_EKBILGI.ShowDialog

    End Sub

    Private Sub DT_VADE_ValueChanged(sender As Object, e As EventArgs) Handles DT_VADE.ValueChanged

    End Sub
End Class
End Namespace
