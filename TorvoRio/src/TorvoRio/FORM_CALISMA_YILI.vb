' Constructs instances of this partial class by calling InitializeComponent.
Namespace TorvoRio
Partial Public Class FORM_CALISMA_YILI

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
