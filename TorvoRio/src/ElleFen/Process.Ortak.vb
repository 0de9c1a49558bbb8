Namespace ElleFen

    Friend NotInheritable Class ProcessFactory

        Friend Shared Sub SplitMenu(ByVal list As ArrayList)
            list.Clear()
        End Sub

    End Class

    Friend NotInheritable Class ProcessHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
            grid.RowsDefaultCellStyle = style
        End Sub

    End Class

    Friend NotInheritable Class ProcessInvoker

        Friend Shared Function SplitMenu(ByVal value As Decimal) As Double
            Return Convert.ToDouble(value)
        End Function

    End Class

    Friend NotInheritable Class ProcessSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As Integer)
            column.MinimumWidth = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessTree

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Integer)
            control.Height = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessTreeConditionTable

        Friend Shared Function SplitMenu(ByVal container As System.ComponentModel.IContainer) As Timer
            Return New Timer(container)
        End Function

    End Class

End Namespace
