Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label8
        End Function

    End Class

    Friend NotInheritable Class PathStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Friend NotInheritable Class PathTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnDüşükÇıkanTutarToolStripMenuItem
        End Function

    End Class

End Namespace
