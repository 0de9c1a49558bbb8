Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PartitionHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekÇıkanTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator20 = value
        End Sub

    End Class

End Namespace
