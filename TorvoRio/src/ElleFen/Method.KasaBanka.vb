Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MethodEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Yenile
        End Function

    End Class

    Friend NotInheritable Class MethodInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.Panel5
        End Function

    End Class

    Friend NotInheritable Class MethodList

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Banka1
        End Function

    End Class

    Friend NotInheritable Class MethodScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_IptalSil
        End Function

    End Class

    Friend NotInheritable Class MethodServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SonAltıAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class MethodSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_GIREN = value
        End Sub

    End Class

    Friend NotInheritable Class MethodSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.Panel4
        End Function

    End Class

    Friend NotInheritable Class MethodTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMNO = value
        End Sub

    End Class

End Namespace
