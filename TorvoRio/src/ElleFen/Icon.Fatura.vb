Namespace ElleFen

    Friend NotInheritable Class IconContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator1 = value
        End Sub

    End Class

    Friend NotInheritable Class IconInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class IconStack

        Friend Shared Function SplitMenu() As DataGridViewRow
            Return New DataGridViewRow()
        End Function

    End Class

    Friend NotInheritable Class IconTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator10
        End Function

    End Class

End Namespace
