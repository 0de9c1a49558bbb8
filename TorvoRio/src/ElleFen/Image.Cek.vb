Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ImageContext

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.Window
        End Function

    End Class

    Friend NotInheritable Class ImageContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_GUN = value
        End Sub

    End Class

    Friend NotInheritable Class ImageEventArgsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.ListeDizaynToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ImageScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class ImageTreeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Ekle_AlinanCek = value
        End Sub

    End Class

End Namespace
