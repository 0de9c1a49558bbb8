Namespace ElleFen
''' <summary>
''' Stands in for the hidden table of strings that the first commit lacks (NodeService): it
''' decodes nothing and answers every index with an empty string.
''' </summary>
Friend NotInheritable Class NodeService
    Friend Shared Function SplitMenu(ByVal index As Integer) As String
        Return String.Empty
    End Function
End Class
End Namespace
