Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DockingPaneContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class DockingPaneSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SonBirHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DockingPaneSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Tutar
        End Function

    End Class

    Friend NotInheritable Class DockingPaneTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

End Namespace
