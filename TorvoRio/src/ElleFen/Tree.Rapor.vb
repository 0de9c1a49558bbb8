Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeCollection

        Friend Shared Function SplitMenu(ByVal text As String) As Double
            Return Double.Parse(text)
        End Function

    End Class

    Friend NotInheritable Class TreeNodeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.LBL_BORCSAYISI = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeLayoutProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_Birim
        End Function

    End Class

    Friend NotInheritable Class TreeNodeServiceProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_FATURA_HAREKETLER) As Button
            Return form.Button_Ara
        End Function

    End Class

End Namespace
