Namespace TorvoRio
''' <summary>
''' A panel painted in the colours of its Appearance.
''' </summary>
Public Class vbs_Panel
    Inherits Panel

    Public ReadOnly Property Appearance As New vbs_Appearance

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        Appearance.Uygula(Me)
        MyBase.OnPaintBackground(e)
    End Sub
End Class
End Namespace
