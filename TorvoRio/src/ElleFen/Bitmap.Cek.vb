Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BitmapAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class BitmapContext

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class BitmapScopeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Ekle_VerilenSenet = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapSerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.İadeEtAlToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ContextManager
            Return form.VSeperator4
        End Function

    End Class

End Namespace
