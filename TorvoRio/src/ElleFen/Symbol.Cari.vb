Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.AçıklamaAkfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class SymbolConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_VirmanCikis
        End Function

    End Class

    Friend NotInheritable Class SymbolServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

End Namespace
