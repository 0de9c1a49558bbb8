Namespace ElleFen

    Friend NotInheritable Class FunctionCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator17
        End Function

    End Class

    Friend NotInheritable Class FunctionFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.ListeleToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionOptions

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Fatura, ByVal id As Long, ByVal column As String)
            sql.FATURA_HAREKET_SIL(id, column)
        End Sub

    End Class

    Friend NotInheritable Class FunctionStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.BugünküFaturalarToolStripMenuItem
        End Function

    End Class

End Namespace
