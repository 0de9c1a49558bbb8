Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivityContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Friend NotInheritable Class ActivityServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LBL_GIRIS = value
        End Sub

    End Class

    Friend NotInheritable Class ActivitySiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

End Namespace
