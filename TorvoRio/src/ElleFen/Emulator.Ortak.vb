Namespace ElleFen

    Friend NotInheritable Class EmulatorProvider

        Friend Shared Sub SplitMenu(ByVal rows As DataRowCollection, ByVal row As DataRow, ByVal position As Integer)
            rows.InsertAt(row, position)
        End Sub

    End Class

    Friend NotInheritable Class EmulatorTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Integer)
            grid.RowHeadersWidth = value
        End Sub

    End Class

End Namespace
