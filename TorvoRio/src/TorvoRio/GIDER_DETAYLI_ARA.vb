' Holds detailed expense-search inputs, where a checkbox gates the due-date picker. Both buttons
' only hide the form, so it and its entered values stay alive after either one.
Namespace TorvoRio
Public Class GIDER_DETAYLI_ARA

    Dim CLS As New Class1

    Private Sub GIDER_DETAYLI_ARA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Resets KAPATTIR only when KontrolTableGecTus is 1; any other value leaves it unchanged
        ' on close.
        If KontrolTableGecTus = 1 Then KAPATTIR = 0

    End Sub

    Private Sub GIDER_DETAYLI_ARA_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Me.KeyPreview = True

    End Sub

    Private Sub Check_Vade_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Check_Vade.CheckedChanged

        ' Checking enables DT_VADE and moves focus to it, while unchecking disables it again.
        If Check_Vade.Checked = True Then
            DT_VADE.Enabled = True
            DT_VADE.Focus()
            Exit Sub
        End If

        If Check_Vade.Checked = False Then
            DT_VADE.Enabled = False
            Exit Sub
        End If

    End Sub

    Private Sub Button_Ara_Click(sender As System.Object, e As System.EventArgs) Handles Button_Ara.Click

        ' Does exactly what Button_Vazgec does, so search and cancel are not told apart here.
        Me.Visible = False

    End Sub

    Private Sub Button_Vazgec_Click(sender As System.Object, e As System.EventArgs) Handles Button_Vazgec.Click

        Me.Visible = False

    End Sub
End Class
End Namespace
