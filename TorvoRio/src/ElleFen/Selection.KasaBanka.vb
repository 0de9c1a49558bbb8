Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SelectionCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Tutar = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonİkiHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_CariGelenHavale = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

    Friend NotInheritable Class SelectionStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LBL_TOPLAMCEKILEN
        End Function

    End Class

    Friend NotInheritable Class SelectionStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_CariGonderilenHavale
        End Function

    End Class

    Friend NotInheritable Class SelectionTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Button)
            form.Button_CariSec = value
        End Sub

    End Class

End Namespace
