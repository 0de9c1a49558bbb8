Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

    Friend NotInheritable Class ResourceContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_BankayaYatirilan = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel6 = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_KASALAR = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnDüşükÇıkanTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ResourceTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

End Namespace
