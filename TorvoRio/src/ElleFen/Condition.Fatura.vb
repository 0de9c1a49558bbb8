Namespace ElleFen

    Friend NotInheritable Class ConditionAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.TümFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionInvoker

        Friend Shared Function SplitMenu() As DataGridViewComboBoxCell
            Return New DataGridViewComboBoxCell()
        End Function

    End Class

End Namespace
