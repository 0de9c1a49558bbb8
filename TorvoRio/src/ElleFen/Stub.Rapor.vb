Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StubAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DateTimePicker)
            form.DT_TARIH2 = value
        End Sub

    End Class

    Friend NotInheritable Class StubDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As DataGridView
            Return form.DGV_CARI
        End Function

    End Class

    Friend NotInheritable Class StubManagerConditionTable

        Friend Shared Function SplitMenu(ByVal row As DataGridViewRow) As DataGridViewCellStyle
            Return row.DefaultCellStyle
        End Function

    End Class

    Friend NotInheritable Class StubProviderProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_KritikSeviye
        End Function

    End Class

    Friend NotInheritable Class StubResolver

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_1
        End Function

    End Class

    Friend NotInheritable Class StubScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label9 = value
        End Sub

    End Class

    Friend NotInheritable Class StubServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Friend NotInheritable Class StubToken

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_11
        End Function

    End Class

End Namespace
