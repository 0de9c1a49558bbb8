Namespace ElleFen

    Partial Friend NotInheritable Class DatabaseQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator16
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseScopeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_FATURATOPLAMI = value
        End Sub

    End Class

End Namespace
