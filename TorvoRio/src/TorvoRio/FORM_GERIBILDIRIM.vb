' Declares a class whose only shown member, its constructor, calls InitializeComponent.
Namespace TorvoRio
Public Class FORM_GERIBILDIRIM

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
