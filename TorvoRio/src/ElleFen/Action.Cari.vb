Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ActionCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükÇıkanTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ActionProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ListeDizaynToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ActionSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

End Namespace
