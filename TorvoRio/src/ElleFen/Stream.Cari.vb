Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

    Friend NotInheritable Class StreamEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator13
        End Function

    End Class

    Friend NotInheritable Class StreamSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMBORC = value
        End Sub

    End Class

    Friend NotInheritable Class StreamTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYeniKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
