Namespace ElleFen
Partial Friend NotInheritable Class ContextManager : Inherits AspectConverter
    ''' <summary>
    ''' Backing store for the shadowing AddPage; the base AddPage is set separately in the setter.
    ''' </summary>
    Private nextVersion As Orientation
    Private cbg As Color
    Public Sub New()
        ' This ResolveMenu value is in place while the next two calls run; the constructor's last
        ' line replaces it.
        MyBase.ResolveMenu = IconSet.SplitMenu(278808)
        TreeNodeSettingsConditionTable.SplitMenu(Me, DatabaseQueue.SplitMenu)
        LineColor = ContextConverter.SplitMenu
        MyBase.ResolveMenu = IconSet.SplitMenu(278812)
    End Sub
    ''' <summary>
    ''' Shadows, not Overrides: through an AspectConverter reference, the base AddPage is used and
    ''' this setter never runs.
    ''' </summary>
    Public Shadows Property AddPage() As Orientation
        Get
            Return nextVersion
        End Get
        Set(ByVal value As Orientation)
            nextVersion = value
            ' Only an exact match selects the first pair of base values; every other value takes
            ' the Else pair.
            If value = IconSet.SplitMenu(278676) Then
                MyBase.ResolveMenu = IconSet.SplitMenu(278680)
                MyBase.AddPage = IconSet.SplitMenu(278684)
            Else
                MyBase.ResolveMenu = IconSet.SplitMenu(278688)
                MyBase.AddPage = IconSet.SplitMenu(278692)
            End If
            ' Called after both base values are assigned, so it sees the new pair.
            EditorSettingsToolboxLayout.SplitMenu(Me)
        End Set
    End Property
    Protected Overrides Sub SplitMenu()
    End Sub
    Public Property CustomBackground() As Color
        Get
            Return cbg
        End Get
        Set(ByVal value As Color)
            cbg = value
        End Set
    End Property
End Class
End Namespace
