Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NodeDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_KASAADI
        End Function

    End Class

    Friend NotInheritable Class NodeHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As ToolStripMenuItem
            Return form.SıralaToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class NodeInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class NodeServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

End Namespace
