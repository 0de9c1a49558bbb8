Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Friend NotInheritable Class ServerListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_EKLE = value
        End Sub

    End Class

    Friend NotInheritable Class ServerServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_ACIKLAMA
        End Function

    End Class

    Friend NotInheritable Class ServerSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label6
        End Function

    End Class

End Namespace
