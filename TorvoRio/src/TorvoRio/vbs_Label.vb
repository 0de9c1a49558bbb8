Namespace TorvoRio
''' <summary>
''' A caption strip that can also hold controls: its text is drawn at the side and height that
''' TextLayout and VerticalStyle choose, in the colours of Appearance.
''' </summary>
Public Class vbs_Label
    Inherits Panel

    Public Enum vbs_LabelTextLayout
        Left
        Center
        Right
    End Enum

    Public Enum vbs_LabelVerticalStyle
        Top
        Middle
        Bottom
    End Enum

    Public ReadOnly Property Appearance As New vbs_Appearance
    Public ReadOnly Property AppearanceHover As New vbs_Appearance
    Public Property TextLayout As vbs_LabelTextLayout
    Public Property VerticalStyle As vbs_LabelVerticalStyle
    Public Property InitNewRow As Boolean

    <System.ComponentModel.Browsable(True)>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
            Invalidate()
        End Set
    End Property

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Appearance.Uygula(Me)
        MyBase.OnPaint(e)
        Dim yatay() As TextFormatFlags = {TextFormatFlags.Left, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right}
        Dim dikey() As TextFormatFlags = {TextFormatFlags.Top, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom}
        TextRenderer.DrawText(e.Graphics, Text, Font, DisplayRectangle, ForeColor, yatay(TextLayout) Or dikey(VerticalStyle))
    End Sub
End Class
End Namespace
