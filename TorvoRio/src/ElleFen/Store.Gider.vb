Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StoreListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.BuGunkuHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreManager

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DC_COMBO
            Return form.Combo_GiderTipi
        End Function

    End Class

    Partial Friend NotInheritable Class StoreManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_HizliAra
        End Function

    End Class

End Namespace
