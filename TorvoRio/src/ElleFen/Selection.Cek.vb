Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SelectionConverterToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_CaridenIslemYap
        End Function

    End Class

    Friend NotInheritable Class SelectionFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionScopeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_IptalSil = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabPage
            Return form.TabPageBorclu
        End Function

    End Class

End Namespace
