Imports System.ComponentModel

Namespace TorvoRio
''' <summary>
''' Thin line control: the cross-axis is held at 2 px by OnResize, one for each colour.
''' </summary>
<ComponentModel.Designer(GetType(SeparatorDesigner))>
Public Class Separator
    Dim _color1 As Color = Color.FromArgb(128, 128, 255)
    Dim _color2 As Color = Color.White
    Dim _orientation As enmOrientation = enmOrientation.Horizontal

    <DefaultValue(GetType(Color), "128, 128, 255")>
    Public Property Color1() As Drawing.Color
        Get
            Return _color1
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color1 = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "White")>
    Public Property Color2() As Drawing.Color
        Get
            Return _color2
        End Get
        Set(ByVal value As System.Drawing.Color)
            _color2 = value
        End Set
    End Property

    Public Enum enmOrientation
        Horizontal
        Vertical
    End Enum
    <DefaultValue(enmOrientation.Horizontal)>
    Public Property Orientation() As enmOrientation
        Get
            Return _orientation
        End Get
        Set(ByVal value As enmOrientation)
            ' The field is set first because the Width/Height assignments below fire OnResize,
            ' which reads Orientation. The old thickness becomes the new length, so a vertical
            ' 2x50 becomes a horizontal 50x2.
            _orientation = value
            If value = enmOrientation.Horizontal Then
                Me.Width = Me.Height
                Me.Height = 2
            Else
                Me.Height = Me.Width
                Me.Width = 2
            End If
        End Set
    End Property

    Sub New()

        InitializeComponent()

        ' Matches the Horizontal default in _orientation.
        Me.Height = 2
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        ' Any resize from the designer, docking or code snaps the thin axis back to 2. Setting the
        ' same value again ends the re-entry.
        MyBase.OnResize(e)
        If Me.Orientation = enmOrientation.Horizontal Then
            Me.Height = 2
        Else
            Me.Width = 2
        End If
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        ' BackColor is painted first, then the lines are drawn over it.
        MyBase.OnPaintBackground(e)
        Using pen1 As New Pen(Color1), pen2 As New Pen(Color2)
        If Me.Orientation = enmOrientation.Horizontal Then
            '--- Arkaplan rengini çiz (Color1)
            e.Graphics.DrawLine(pen1, 0, 0, Me.Width, 0)

            '--- Kirişe paralel renkleri doldur (Color2)
            e.Graphics.DrawLine(pen2, 0, 1, Me.Width, 1)
        Else
            '--- Arkaplan rengini çiz (Color1)
            e.Graphics.DrawLine(pen1, 0, 0, 0, Me.Height)
            '--- Kirişe paralel renkleri doldur (Color2)
            e.Graphics.DrawLine(pen2, 1, 0, 1, Me.Height)
        End If
        End Using
    End Sub

End Class
End Namespace
