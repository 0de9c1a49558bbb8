' Gives each form instance its own helper objects and an integer value, then runs two setup calls
' on construction.
Namespace TorvoRio
Partial Public Class YILSONU_DEVIR
    Inherits Form

    Dim bvf As New Class1
    Dim bvg As New Class_MSQL
    Dim bvh As New Class_Devir
    Private bvi As Integer = ElleFen.IconSet.SplitMenu(267568)

    Public Sub New()
        ' The field initializers above have already run by this point, before this first call.
        ElleFen.PathAttributeToolboxLayout.SplitMenu(Me, New System.ComponentModel.BackgroundWorker())
        SplitMenu()
    End Sub

End Class


End Namespace
