Namespace ElleFen

    Friend NotInheritable Class PathLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridView)
            form.DGV_FATURA = value
        End Sub

    End Class

    Friend NotInheritable Class PathOptionsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.FaturaTürüAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PathProvider

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Irsaliye, ByVal id As Long, ByVal column As String)
            sql.IRSALIYE_ISLEM_SIL(id, column)
        End Sub

    End Class

End Namespace
