Namespace ElleFen

    Friend NotInheritable Class TreeNodeAttribute

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Stok, ByVal id As Long, ByVal column As String, ByVal miktar As String, ByVal arti As Boolean)
            sql.STOK_KARTI_CIKAN_MIKTAR_GUNCELLE(id, column, miktar, arti)
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.ListeDizaynToolStripMenuItem = value
        End Sub

    End Class

End Namespace
