Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ContextManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonBirHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ContextScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.CARI_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

End Namespace
