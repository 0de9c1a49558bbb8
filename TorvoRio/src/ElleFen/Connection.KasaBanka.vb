Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConnectionEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

    Friend NotInheritable Class ConnectionLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.ListeDizaynToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ConnectionLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class ConnectionService

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

    Friend NotInheritable Class ConnectionTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_BANKAADI
        End Function

    End Class

    Friend NotInheritable Class ConnectionTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

End Namespace
