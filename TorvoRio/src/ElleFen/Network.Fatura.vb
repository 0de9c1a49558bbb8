Namespace ElleFen

    Friend NotInheritable Class NetworkScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator13
        End Function

    End Class

End Namespace
