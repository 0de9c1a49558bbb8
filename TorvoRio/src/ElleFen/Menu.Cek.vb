Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MenuDictionaryProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_COMBO)
            form.COMBO_CARI = value
        End Sub

    End Class

    Partial Class MenuHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator15 = value
        End Sub

    End Class

    Partial Class MenuItemContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_VadeTarihi = value
        End Sub

    End Class

    Partial Class MenuItemHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_AlinanCek = value
        End Sub

    End Class

    Partial Class MenuItemProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_IptalSil
        End Function

    End Class

    Partial Class MenuItemQueueToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARI = value
        End Sub

    End Class

    Partial Class MenuItemResolverProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Partial Class MenuItemServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

    Partial Class MenuItemToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_NO
        End Function

    End Class

    Partial Class MenuItemType

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Button
            Return form.Button_KayitAc
        End Function

    End Class

    Partial Class MenuProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.Button_CariSec = value
        End Sub

    End Class

End Namespace
