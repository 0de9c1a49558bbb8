Namespace ElleFen

    Friend NotInheritable Class SelectionEventArgsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal e As FormClosingEventArgs, ByVal value As Boolean)
            e.Cancel = value
        End Sub

    End Class

End Namespace
