' Returns the length of an ImageList array; passing Nothing throws NullReferenceException.
Namespace ElleFen
Friend NotInheritable Class EmulatorDesignerCommandManager

    Friend Shared Function SplitMenu(ByVal x() As ImageList) As Integer
        Return x.Length
    End Function

End Class
End Namespace
