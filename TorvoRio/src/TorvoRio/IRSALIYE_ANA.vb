' Form whose handlers each convert the result of ElleFen.IconSet.SplitMenu for a handler-specific
' number into a Cls_Fatura.Fatura_Tipi, store it in ElleFen.ToolboxToken.nextVersion, and then
' pass My.Forms.IRSALIYE_EKLE to ElleFen.ActivityTable.SplitMenu. The six handlers differ only in
' that number. SetFormLayout computes a point from the form's own values and sets
' ElleFen.ToolboxToken.bzw.
Namespace TorvoRio
Partial Class IRSALIYE_ANA
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer

    Private Sub SetFormLayout(sender As Object, e As System.EventArgs)
        ' The point's X is the SolutionSerializer value of the LineToolboxLayout result minus the
        ' IconSet value for 270364. Its Y is the DriveHelper value of the LineToolboxLayout result
        ' minus the DriveHelper values of both the ClientEventArgsToolboxLayout and
        ' LineToolboxLayout results.
        ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.ClientEventArgsToolboxLayout.SplitMenu(Me), ElleFen.LineToolboxLayout.SplitMenu(Me), New System.Drawing.Point(ElleFen.SolutionSerializer.SplitMenu(ElleFen.LineToolboxLayout.SplitMenu(Me)) - ElleFen.IconSet.SplitMenu(270364), ElleFen.DriveHelper.SplitMenu(ElleFen.LineToolboxLayout.SplitMenu(Me)) - ElleFen.DriveHelper.SplitMenu(ElleFen.ClientEventArgsToolboxLayout.SplitMenu(Me)) - ElleFen.DriveHelper.SplitMenu(ElleFen.LineToolboxLayout.SplitMenu(Me))))
        ' Any nonzero IconSet value makes bzw True; only zero makes it False.
        ElleFen.ToolboxToken.bzw = ElleFen.IconSet.SplitMenu(270368) <> 0
    End Sub

    Private Sub IrsaliyeMenu1_Click(sender As Object, e As System.EventArgs)
        ' The type goes into the shared ToolboxToken.nextVersion before the form is passed on.
        ' Code that reads it during that call therefore sees this handler's value, so the
        ' assignment must stay first.
        ElleFen.ToolboxToken.nextVersion = CType(ElleFen.IconSet.SplitMenu(270372), Cls_Fatura.Fatura_Tipi)
        Dim result As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_EKLE)
    End Sub

    Private Sub IrsaliyeMenu2_Click(sender As Object, e As System.EventArgs)
        ElleFen.ToolboxToken.nextVersion = CType(ElleFen.IconSet.SplitMenu(270376), Cls_Fatura.Fatura_Tipi)
        Dim result As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_EKLE)
    End Sub

    Private Sub IrsaliyeMenu3_Click(sender As Object, e As System.EventArgs)
        ElleFen.ToolboxToken.nextVersion = CType(ElleFen.IconSet.SplitMenu(270380), Cls_Fatura.Fatura_Tipi)
        Dim result As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_EKLE)
    End Sub

    Private Sub MenuButton_MalAlisIadeIrsaliyesi_Click(sender As Object, e As System.EventArgs) Handles MenuButton_MalAlisIadeIrsaliyesi.Click
        ' Same two steps as the menu handlers, with 270384 picking the type; the Handles clause
        ' ties it to the button's Click.
        ElleFen.ToolboxToken.nextVersion = CType(ElleFen.IconSet.SplitMenu(270384), Cls_Fatura.Fatura_Tipi)
        Dim result As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_EKLE)
    End Sub

    Private Sub MenuButton_ToptanSatisIadeIrsaliyesi_Click(sender As Object, e As System.EventArgs) Handles MenuButton_ToptanSatisIadeIrsaliyesi.Click
        ElleFen.ToolboxToken.nextVersion = CType(ElleFen.IconSet.SplitMenu(270388), Cls_Fatura.Fatura_Tipi)
        Dim result As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_EKLE)
    End Sub

    Private Sub MenuButton_PerakendeSatisIadeIrsaliyesi_Click(sender As Object, e As System.EventArgs) Handles MenuButton_PerakendeSatisIadeIrsaliyesi.Click
        ' The six numbers step by 4, from 270372 up to 270392.
        ElleFen.ToolboxToken.nextVersion = CType(ElleFen.IconSet.SplitMenu(270392), Cls_Fatura.Fatura_Tipi)
        Dim result As System.Windows.Forms.DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_EKLE)
    End Sub
End Class
End Namespace
