Namespace ElleFen

    Friend NotInheritable Class TreeNodeDesigner

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal value As String)
            control.Text = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As DataGridViewSelectedCellCollection
            Return grid.SelectedCells
        End Function

    End Class

    Friend NotInheritable Class TreeNodeProvider

        Friend Shared Function SplitMenu(ByVal table As DataTable, ByVal expression As String, ByVal filter As String) As Object
            Return table.Compute(expression, filter)
        End Function

    End Class

    Friend NotInheritable Class TreeNodeSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Color)
            control.BackColor = value
        End Sub

    End Class

End Namespace
