Namespace ElleFen

    Friend NotInheritable Class ToolbarProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope), ByVal index As Integer) As ActionProvider.IconScope
            Return listeners(index)
        End Function

    End Class

    Friend NotInheritable Class ToolbarTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal table As Hashtable, ByVal key As Object, ByVal value As Object)
            table(key) = value
        End Sub

    End Class

End Namespace
