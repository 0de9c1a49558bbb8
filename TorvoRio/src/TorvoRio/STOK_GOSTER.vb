' Windows form holding one Class1 and one Cls_Stok instance, set up when constructed.
Namespace TorvoRio
Partial Public Class STOK_GOSTER
    Inherits System.Windows.Forms.Form

    Private deb As New Class1
    Private dei As New Cls_Stok

    Public Sub New()
        InitializeComponent()
        ' Called after InitializeComponent, so the form's designer setup is complete before the
        ' form is passed in.
        ElleFen.PageContext.ClearContext(ElleFen.AssistantService.SplitMenu(Me), ElleFen.IconSet.SplitMenu(342972) <> 0)
    End Sub

End Class
End Namespace
