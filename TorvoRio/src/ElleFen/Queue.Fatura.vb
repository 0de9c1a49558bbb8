Namespace ElleFen

    Partial Friend NotInheritable Class QueueLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.FaturaTürüAlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueOptionsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator10 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueSiteToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_MalAlimFaturasi
        End Function

    End Class

    Partial Friend NotInheritable Class QueueTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator1
        End Function

    End Class

End Namespace
