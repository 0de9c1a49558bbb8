' Event handlers for the GIDER_GOSTER form react to a new Combo_GiderTipi selection, a key press
' and the form's Load. Each handler passes the form or its event data through helper calls and
' compares the results with IconSet lookups to choose what to call next.
Imports ElleFen
Namespace TorvoRio
Partial Public Class GIDER_GOSTER
    Inherits Form

    Private Sub OnFormChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combo_GiderTipi.SelectedIndexChanged
        ' The ElseIf evaluates this same expression a second time, and when neither lookup
        ' matches, the handler does nothing.
        If ActivatorContext.SplitMenu(StoreManager.SplitMenu(Me)) = IconSet.SplitMenu(144420) Then
            OptionsQueue.SplitMenu(PcitureSettings.SplitMenu(Me), IconSet.SplitMenu(144424))
            Dialog.SplitMenu(PcitureSettings.SplitMenu(Me), IconSet.SplitMenu(144428))
        ElseIf ActivatorContext.SplitMenu(StoreManager.SplitMenu(Me)) = IconSet.SplitMenu(144432) Then
            Dialog.SplitMenu(PcitureSettings.SplitMenu(Me), IconSet.SplitMenu(144436))
        End If
    End Sub

    Private Sub OnFormKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' And does not short-circuit, so both calls on e run on every key press, and since the
        ' four If lines are independent, more than one can act on one key.
        If DeploymentServiceConditionTable.SplitMenu(e) And EditorLoader.SplitMenu(e) = IconSet.SplitMenu(144440) Then AssemblySettings.SplitMenu(IconAttributeConditionTable.SplitMenu(Me))
        If EditorLoader.SplitMenu(e) = IconSet.SplitMenu(144444) Then PackageSettingsConditionTable.SplitMenu(Me, IconSet.SplitMenu(144448))
        If EditorLoader.SplitMenu(e) = IconSet.SplitMenu(144452) Then AssemblySettings.SplitMenu(TemplateLayout.SplitMenu(Me))
        If EditorLoader.SplitMenu(e) = IconSet.SplitMenu(144456) Then AssemblySettings.SplitMenu(EditorAttribute.SplitMenu(Me))
    End Sub

    Private Sub OnFormAction(sender As Object, e As EventArgs) Handles Me.Load
        ' Runs when the form loads.
        SelectionLoader.FormEfekt(Me, IconSet.SplitMenu(144460))

    End Sub

End Class
End Namespace
