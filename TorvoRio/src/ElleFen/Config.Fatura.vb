Namespace ElleFen

    Friend NotInheritable Class ConfigConditionTable

        Friend Shared Function SplitMenu(ByVal e As FormClosingEventArgs) As CloseReason
            Return e.CloseReason
        End Function

    End Class

    Friend NotInheritable Class ConfigDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

    Friend NotInheritable Class ConfigSerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_FATURA_ID = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SonBirHaftadakiFaturalarToolStripMenuItem
        End Function

    End Class

End Namespace
