Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FunctionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_KasaBankayaYatirilan = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Button)
            form.Button_KasaSec = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_BankadanCekilen = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Label)
            form.LBL_GIRENTUTAR = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label11 = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

    Friend NotInheritable Class FunctionSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_FaturaEkle = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LBL_CIKIS
        End Function

    End Class

End Namespace
