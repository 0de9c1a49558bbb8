Namespace ElleFen

    Friend NotInheritable Class FormCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükFaturaTutarıToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class FormDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_HizliAra = value
        End Sub

    End Class

    Friend NotInheritable Class FormFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Friend NotInheritable Class FormOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.Button_TahsilatOdeme
        End Function

    End Class

    Friend NotInheritable Class FormTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_MalAlimFaturasi = value
        End Sub

    End Class

    Friend NotInheritable Class FormTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Senet_Tahsilat_Odeme
        End Function

    End Class

End Namespace
