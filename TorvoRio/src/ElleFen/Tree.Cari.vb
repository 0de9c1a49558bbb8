Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_BANKAADI
        End Function

    End Class

    Friend NotInheritable Class TreeNodeEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_FaturaEkle = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.Panel6
        End Function

    End Class

    Friend NotInheritable Class TreeNodeManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TreeNodeServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonİkiHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
