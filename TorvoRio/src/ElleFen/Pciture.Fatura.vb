Namespace ElleFen

    Friend NotInheritable Class PcitureManagerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirAydakiFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_FATURATOPLAMI
        End Function

    End Class

End Namespace
