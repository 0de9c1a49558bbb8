' Routes the form's two button clicks and its closing event to methods on the shared
' ElleFen.SelectionLoader.doq object.
Namespace TorvoRio
Public Class FORM_REPORT
    Private Sub BTN_YAZDIR_Click(sender As Object, e As EventArgs) Handles BTN_YAZDIR.Click
        ElleFen.SelectionLoader.doq.Yazdır()
    End Sub
    Private Sub FORM_REPORT_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Visibility follows whether the SplitMenu call returns nonzero, and it is set before
        ' Kapat runs.
        Me.Visible = ElleFen.IconSet.SplitMenu(257428) <> 0
        ElleFen.SelectionLoader.doq.Kapat()
    End Sub

    Private Sub Button_Tasarim_Click(sender As Object, e As EventArgs) Handles Button_Tasarim.Click
        ElleFen.SelectionLoader.doq.Onizle()
    End Sub
End Class
End Namespace
