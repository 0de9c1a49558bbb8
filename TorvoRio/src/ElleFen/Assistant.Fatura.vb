Namespace ElleFen

    Friend NotInheritable Class AssistantEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnDüşükFaturaTutarıToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AssistantOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yenile
        End Function

    End Class

    Friend NotInheritable Class AssistantServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.CARİAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    Friend NotInheritable Class AssistantTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

End Namespace
