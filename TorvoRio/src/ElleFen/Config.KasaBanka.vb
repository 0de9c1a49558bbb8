Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConfigFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator12
        End Function

    End Class

    Friend NotInheritable Class ConfigInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

    Friend NotInheritable Class ConfigInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DC_TEXT)
            form.Text_EvrakNo = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

End Namespace
