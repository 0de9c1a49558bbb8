Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DiskServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As DataGridView
            Return form.DGV_CARI
        End Function

    End Class

    Friend NotInheritable Class DiskSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMTURU = value
        End Sub

    End Class

    Friend NotInheritable Class DiskStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator10
        End Function

    End Class

    Friend NotInheritable Class DiskTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.BTN_GOSTER = value
        End Sub

    End Class

End Namespace
