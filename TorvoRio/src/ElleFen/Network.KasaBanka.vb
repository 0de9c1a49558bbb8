Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NetworkContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class NetworkStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnEskiKaydedilenToolStripMenuItem
        End Function

    End Class

End Namespace
