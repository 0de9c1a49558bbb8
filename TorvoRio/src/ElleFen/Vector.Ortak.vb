Namespace ElleFen

    Friend NotInheritable Class VectorContext

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Color)
            control.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class VectorResolver

        Friend Shared Sub SplitMenu(ByVal box As CheckBox, ByVal value As CheckState)
            box.CheckState = value
        End Sub

        Friend Shared Sub SplitMenu(ByVal box As CheckBox, ByVal value As Boolean)
            box.Checked = value
        End Sub

    End Class

    Friend NotInheritable Class VectorSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As DataGridViewRow
            Return grid.RowTemplate
        End Function

    End Class

    Friend NotInheritable Class VectorService

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal handler As EventHandler)
            AddHandler form.Load, handler
        End Sub

    End Class

    Friend NotInheritable Class VectorStackConditionTable

        Friend Shared Function SplitMenu(ByVal e As MouseEventArgs) As MouseButtons
            Return e.Button
        End Function

    End Class

    Friend NotInheritable Class VectorTree

        Friend Shared Sub SplitMenu()
            Application.Exit()
        End Sub

    End Class

End Namespace
