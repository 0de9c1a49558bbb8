Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ViewAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class ViewHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Friend NotInheritable Class ViewManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class ViewSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ListeDizaynToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ViewSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_CIKIS = value
        End Sub

    End Class

    Friend NotInheritable Class ViewTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Button)
            form.Button_BankaSec2 = value
        End Sub

    End Class

    Friend NotInheritable Class ViewTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_VirmanCikis = value
        End Sub

    End Class

End Namespace
