Namespace ElleFen

    Friend NotInheritable Class SelectionFactory

        Friend Shared Function SplitMenu() As DataGridViewTextBoxCell
            Return New DataGridViewTextBoxCell()
        End Function

    End Class

    Friend NotInheritable Class SelectionInvoker

        Friend Shared Function SplitMenu(ByVal text As String, ByVal part As String, ByVal compare As CompareMethod) As Integer
            Return InStr(text, part, compare)
        End Function

    End Class

    Friend NotInheritable Class SelectionInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class SelectionListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

End Namespace
