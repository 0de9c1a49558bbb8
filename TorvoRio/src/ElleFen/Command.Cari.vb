Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CommandAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label10
        End Function

    End Class

    Friend NotInheritable Class CommandEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.AçıklamaAkfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class CommandHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.Panel5 = value
        End Sub

    End Class

End Namespace
