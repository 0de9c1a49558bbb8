Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StoreAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator1
        End Function

    End Class

    Partial Friend NotInheritable Class StoreEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnDüşükÇıkanTutarToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class StoreHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Button
            Return form.Button_KasaSec
        End Function

    End Class

    Partial Friend NotInheritable Class StoreLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LBL_BANKABAKIYE
        End Function

    End Class

    Partial Friend NotInheritable Class StoreScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator11
        End Function

    End Class

    Friend NotInheritable Class StoreTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_BankadanCekilen
        End Function

    End Class

End Namespace
