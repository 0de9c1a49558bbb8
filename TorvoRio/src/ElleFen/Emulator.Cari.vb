Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmulatorOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label6 = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LBL_CIKIS = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.TümHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_HizliAra
        End Function

    End Class

End Namespace
