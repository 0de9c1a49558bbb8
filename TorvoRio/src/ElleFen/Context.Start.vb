Namespace ElleFen

    Partial Friend NotInheritable Class ContextTreePartitionSettings

        Friend Shared Function SplitMenu(ByVal e As DataGridViewCellMouseEventArgs) As Integer
            Return e.ColumnIndex
        End Function

    End Class

End Namespace
