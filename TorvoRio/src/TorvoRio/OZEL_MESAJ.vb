' Constructs the class by calling InitializeComponent; its Load event handler does nothing.
Namespace TorvoRio
Public Class OZEL_MESAJ
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub OZEL_MESAJ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
End Namespace
