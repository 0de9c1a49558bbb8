Namespace ElleFen

    Friend NotInheritable Class BookmarkAttribute

        Friend Shared Function SplitMenu() As TorvoRio.DC_TEXT
            Return New TorvoRio.DC_TEXT()
        End Function

    End Class

    Friend NotInheritable Class BookmarkEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As DataGridViewRow
            Return grid.CurrentRow
        End Function

    End Class

    Friend NotInheritable Class BookmarkHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripMenuItem, ByVal value As Boolean)
            item.CheckOnClick = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkLoader

        Friend Shared Function SplitMenu(ByVal container As System.ComponentModel.IContainer) As ToolTip
            Return New ToolTip(container)
        End Function

    End Class

    Friend NotInheritable Class BookmarkQueue

        Friend Shared Sub SplitMenu(ByVal comboBox As ComboBox, ByVal value As Color)
            comboBox.ForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkResolver

        Friend Shared Function SplitMenu(ByVal value As Date, ByVal days As Double) As Date
            Return value.AddDays(days)
        End Function

    End Class

    Friend NotInheritable Class BookmarkTree

        Friend Shared Sub SplitMenu(ByVal component As IDisposable)
            component.Dispose()
        End Sub

    End Class

End Namespace
