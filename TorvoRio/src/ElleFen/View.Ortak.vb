Namespace ElleFen

    Friend NotInheritable Class ViewFactoryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal list As ArrayList, ByVal comparer As IComparer)
            list.Sort(comparer)
        End Sub

    End Class

End Namespace
