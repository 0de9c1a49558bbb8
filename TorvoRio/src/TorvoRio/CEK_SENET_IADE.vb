' Handles a form whose buttons and shortcut keys call into one shared Cls_CekSenet instance:
' saving passes the document number text to Odeme_Iade_Et, opening a record calls
' CEK_SENET_GORUNTULE, and cancelling or closing calls ŞİMDİYEKADARDEĞİŞTİR on the form.
Namespace TorvoRio
Partial Public Class CEK_SENET_IADE
    Dim clsFonksiyon As New Cls_CekSenet

    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        clsFonksiyon.Odeme_Iade_Et(ElleFen.SymbolService.bzd, True, Text_EvrakNo.Text)
    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        ŞİMDİYEKADARDEĞİŞTİR(Me)

    End Sub

    Private Sub CEK_SENET_SENET_GIRISI_YAPILDI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ŞİMDİYEKADARDEĞİŞTİR(Me)
    End Sub

    Private Sub Myz_Net_Elektrik_Faturalama_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F4 and Escape go through PerformClick, so the keyboard runs the same handler as clicking
        ' Vazgec.
        If e.KeyCode = Keys.F4 Or e.KeyCode = Keys.Escape Then Button_Vazgec.PerformClick()
        If e.KeyCode = Keys.F2 Then Button_Kaydet.PerformClick()
    End Sub

    Private Sub Button_KayitAc_Click(sender As Object, e As EventArgs) Handles Button_KayitAc.Click
        clsFonksiyon.CEK_SENET_GORUNTULE(ElleFen.SymbolService.bzd, ElleFen.SymbolService.nextVersion)
    End Sub

    Private Sub DISABLE_SOLUTION(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Any nonzero integer converts to True, so this re-enables the MDI parent when the form is
        ' disposed.
        MdiParent.Enabled = CType(1, Boolean)
    End Sub
End Class
End Namespace
