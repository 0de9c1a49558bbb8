' Handles two form events by passing them to ElleFen calls: a menu click sends FORM_GRID_DIZAYN
' on, and a column resize on DGV_CEKSENET acts only while CEK_SENET_GUNCELLE_IZIN is true.
Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Private Sub SaveWindow(ByVal e As Object, ByVal m As System.EventArgs) Handles ListeDizaynToolStripMenuItem.Click
        ' nextVersion is assigned before FORM_GRID_DIZAYN is passed, so anything reading it during
        ' that call sees the new value.
        ElleFen.ConditionScope.nextVersion = ElleFen.IconSet.SplitMenu(302408)
        Dim RESULT As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub


    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DGV_CEKSENET.ColumnWidthChanged
        ' Column width changes made while this flag is False pass with no effect.
        If CEK_SENET_GUNCELLE_IZIN Then
            ElleFen.DockingPaneManagerToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ClientTableToolboxLayout.SplitMenu(Me))
        End If
    End Sub

End Class
End Namespace
