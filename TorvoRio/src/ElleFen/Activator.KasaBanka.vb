Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivatorAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Friend NotInheritable Class ActivatorEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYeniKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorList

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

    End Class

    Friend NotInheritable Class ActivatorTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator10
        End Function

    End Class

    Friend NotInheritable Class ActivatorTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SonBirAydakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
