Namespace ElleFen

    Friend NotInheritable Class MenuConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As Color)
            style.SelectionForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class MenuDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
            grid.DefaultCellStyle = style
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuInfo

        Friend Shared Function SplitMenu(ByVal columns As DataGridViewColumnCollection, ByVal index As Integer) As DataGridViewColumn
            Return columns(index)
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemCollection

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Point)
            control.Location = value
        End Sub

    End Class

End Namespace
