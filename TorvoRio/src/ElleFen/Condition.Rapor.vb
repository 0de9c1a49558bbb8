Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR, ByVal value As DC_COMBO)
            form.Combo_Durum = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.LBL_TOPLAMGIREN
        End Function

    End Class

    Friend NotInheritable Class ConditionInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMNO
        End Function

    End Class

    Friend NotInheritable Class ConditionSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Friend NotInheritable Class ConditionTableProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label13 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionTokenProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_ALISTUTARI
        End Function

    End Class

    Friend NotInheritable Class ConditionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Button
            Return form.Button_Asagi
        End Function

    End Class

    Friend NotInheritable Class ConditionTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARI = value
        End Sub

    End Class

End Namespace
