Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CommandDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LBL_TOPLAMKAYIT
        End Function

    End Class

    Friend NotInheritable Class CommandProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator14 = value
        End Sub

    End Class

    Friend NotInheritable Class CommandStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnYeniKaydedilenlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class CommandTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

End Namespace
