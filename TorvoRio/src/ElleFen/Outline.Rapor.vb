Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Panel
            Return form.Panel1
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label6
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_6
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineInvokerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal handler As System.ComponentModel.CancelEventHandler)
            AddHandler form.Closing, handler
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineManager

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_GelenHavaleler
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineManagerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_IADEEDILENMIKTAR
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label4
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label20
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label14
        End Function

    End Class

End Namespace
