Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolbarEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridView
            Return form.DGV_CARI
        End Function

    End Class

    Friend NotInheritable Class ToolbarOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_DetayliAra
        End Function

    End Class

End Namespace
