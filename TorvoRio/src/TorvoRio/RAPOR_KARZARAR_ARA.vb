' Form for picking a report date range: each choice passes a start date, an end date and a third
' string to RAPOR_KARZARAR_F5 on the default RAPOR_KARZARAR_ANALIZ instance, then closes itself.
' Dates go as strings from CStr, so they take the current culture's format. Menu presets end today
' and pass an empty third string.
Namespace TorvoRio
Partial Public Class RAPOR_KARZARAR_ARA

    ''' <summary>
    ''' Bound to the form's Load event despite its name, and empty.
    ''' </summary>
    Private Sub SB_ILKAY_AL_2_Click(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Close()
    End Sub
    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click
        ' The third argument is both date strings joined with no separator, since the added empty
        ' strings contribute nothing.
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(DT_TARIH1.Value.Date), CStr(DT_TARIH2.Value.Date), CStr(DT_TARIH1.Value.Date) & "" & CStr(DT_TARIH2.Value.Date) & "")
        Me.Close()

    End Sub

    Private Sub BTN_MENU_Click(sender As Object, e As EventArgs) Handles BTN_MENU.Click

        ' The point is relative to the button, so the menu opens at its bottom-right corner.
        ContextMenuStrip2.Show(BTN_MENU, New System.Drawing.Point(BTN_MENU.Width, BTN_MENU.Height))

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Start and end are both today, so the range covers a single day.
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today), CStr(Today), "")
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today.AddDays(-7)), CStr(Today), "")
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today.AddDays(-14)), CStr(Today), "")
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        ' AddMonths clamps the day, so from the 31st it lands on the 30th of a 30-day month.
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today.AddMonths(-1)), CStr(Today), "")
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click

        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today.AddMonths(-3)), CStr(Today), "")
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today.AddMonths(-6)), CStr(Today), "")
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        My.Forms.RAPOR_KARZARAR_ANALIZ.RAPOR_KARZARAR_F5(CStr(Today.AddYears(-1)), CStr(Today), "")
        Me.Close()
    End Sub
End Class
End Namespace
