Namespace ElleFen

    Friend NotInheritable Class AspectCollection

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Integer)
            control.Width = value
        End Sub

    End Class

    Friend NotInheritable Class AspectConditionTable

        Friend Shared Function SplitMenu(ByVal e As MouseEventArgs) As MouseButtons
            Return e.Button
        End Function

    End Class

    Friend NotInheritable Class AspectScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.MultiSelect = value
        End Sub

    End Class

End Namespace
