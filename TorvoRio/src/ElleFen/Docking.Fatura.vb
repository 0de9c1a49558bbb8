Namespace ElleFen

    Friend NotInheritable Class DockingPaneEventArgsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator11 = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneQueueToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEskiKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneSite

        Friend Shared Function SplitMenu(ByVal e As KeyPressEventArgs) As Char
            Return e.KeyChar
        End Function

    End Class

End Namespace
