Namespace ElleFen
''' <summary>
''' The line control that ContextManager (the vertical separator of the list forms) builds on:
''' ResolveMenu and AddPage are its two extents, and SplitMenu is the hook a subclass overrides.
''' </summary>
Friend MustInherit Class AspectConverter : Inherits Control
    Protected Sub New()
        ' The designers give the separators a transparent background.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub
    Public Property ResolveMenu() As Integer
        Get
            Return Width
        End Get
        Set(ByVal value As Integer)
            Width = value
        End Set
    End Property
    Public Property AddPage() As Integer
        Get
            Return Height
        End Get
        Set(ByVal value As Integer)
            Height = value
        End Set
    End Property
    Protected MustOverride Sub SplitMenu()
End Class
End Namespace
