Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PcitureDesignerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Banka = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureSerializerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabPage
            Return form.TabPage_YapilanIslemler
        End Function

    End Class

    Friend NotInheritable Class PcitureServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.ListeleToolStripMenuItem = value
        End Sub

    End Class

End Namespace
