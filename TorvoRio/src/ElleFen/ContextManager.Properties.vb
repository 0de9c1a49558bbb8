Namespace ElleFen
''' <summary>
''' The separator's own settings that the form designers write; Orientation is the line's
''' direction, which the class keeps as AddPage.
''' </summary>
Partial Friend NotInheritable Class ContextManager
    Public Property Orientation() As Orientation
        Get
            Return AddPage
        End Get
        Set(ByVal value As Orientation)
            AddPage = value
        End Set
    End Property
    Public Property Caption As String = ""
    Public Property CaptionFont As Font
    Public Property CaptionImage As Image
    Public Property Description As String = ""
    Public Property Image As Image
    ''' <summary>Color() in some designers, ImageList() in others.</summary>
    Public Property Colors As Object
    Public Property LineColor As Color
    Public Property SeparatorColor As Color
    Public Property SeperatorColor As Color
    Public Property BorderColor As Color
    Public Property BorderPadding As Padding
    Public Property LineVisible As Boolean
    Public Property NoRounding As Boolean
    Public Property NoShadow As Boolean
    Public Property Opaque As Boolean
    Public Property ShowBorder As Boolean
    Public Property ShowCaption As Boolean
    Public Property TextVisible As Boolean
    Public Property Transparent As Boolean
End Class
End Namespace
