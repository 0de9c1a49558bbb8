Namespace ElleFen

    Friend NotInheritable Class PluginListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

    Friend NotInheritable Class PluginSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip1 = value
        End Sub

    End Class

    Friend NotInheritable Class PluginToken

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.Combo_Kdv
        End Function

    End Class

End Namespace
