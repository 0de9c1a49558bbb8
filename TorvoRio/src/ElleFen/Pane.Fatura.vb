Namespace ElleFen

    Friend NotInheritable Class PaneDictionary

        Friend Shared Sub SplitMenu(ByVal cell As DataGridViewComboBoxCell, ByVal value As FlatStyle)
            cell.FlatStyle = value
        End Sub

    End Class

    Friend NotInheritable Class PaneResolver

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Fatura, ByVal id As Long, ByVal column As String)
            sql.FATURA_SIL(id, column)
        End Sub

    End Class

    Friend NotInheritable Class PaneServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

    Friend NotInheritable Class PaneToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.FaturaDurumuAlfabetikAZToolStripMenuItem
        End Function

    End Class

End Namespace
