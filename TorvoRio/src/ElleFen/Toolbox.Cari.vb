Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.Panel6 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label6
        End Function

    End Class

    Friend NotInheritable Class ToolboxProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekGirenTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükGirenTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator15 = value
        End Sub

    End Class

End Namespace
