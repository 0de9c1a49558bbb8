Namespace ElleFen

    Partial Friend NotInheritable Class Queue

        Friend Shared Function SplitMenu() As Panel
            Return New Panel()
        End Function

    End Class

    Partial Friend NotInheritable Class QueueContext

        Friend Shared Function SplitMenu() As String
            Return Application.StartupPath
        End Function

    End Class

    Partial Friend NotInheritable Class QueueInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As DataGridViewRowHeadersWidthSizeMode)
            grid.RowHeadersWidthSizeMode = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueResolverToolboxLayout

        Friend Shared Function SplitMenu(ByVal e As DataGridViewCellEventArgs) As Integer
            Return e.ColumnIndex
        End Function

    End Class

End Namespace
