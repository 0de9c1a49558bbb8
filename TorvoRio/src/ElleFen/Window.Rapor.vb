Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class WindowAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_2
        End Function

    End Class

    Friend NotInheritable Class WindowHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_BANKAADI
        End Function

    End Class

    Friend NotInheritable Class WindowInfo

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_2
        End Function

    End Class

    Friend NotInheritable Class WindowLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridView
            Return form.DGV_CARI
        End Function

    End Class

    Friend NotInheritable Class WindowManagerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_CIKANMIKTAR
        End Function

    End Class

    Friend NotInheritable Class WindowProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_UNVANI
        End Function

    End Class

    Friend NotInheritable Class WindowServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Cari = value
        End Sub

    End Class

    Friend NotInheritable Class WindowSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class WindowStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_CariSec
        End Function

    End Class

    Friend NotInheritable Class WindowTree

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_7
        End Function

    End Class

End Namespace
