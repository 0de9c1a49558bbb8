Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_KasaBankadanCekilen = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class SymbolLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.BANKA_EKRANI
        End Function

    End Class

    Friend NotInheritable Class SymbolListConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_KasaBankadanCekilen
        End Function

    End Class

    Friend NotInheritable Class SymbolLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ÖnceEnDüşükGirenTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class SymbolProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.Panel3
        End Function

    End Class

    Friend NotInheritable Class SymbolSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ListeDizaynToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_ISLEM_TURU
        End Function

    End Class

End Namespace
