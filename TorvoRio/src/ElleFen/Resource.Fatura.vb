Namespace ElleFen

    Friend NotInheritable Class ResourceCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_PerakendeSatisIadeFaturasi = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class ResourceListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As TorvoRio.DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceSettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip1
        End Function

    End Class

End Namespace
