Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMTURU
        End Function

    End Class

    Partial Friend NotInheritable Class PackageInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageList

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Partial Friend NotInheritable Class PackageOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DC_TEXT)
            form.Text_Aciklama = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.Button_IslemYap
        End Function

    End Class

End Namespace
