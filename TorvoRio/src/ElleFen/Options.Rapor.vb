Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class OptionsAttributeProjectScope

        Friend Shared Function SplitMenu() As Color
            Return Color.Orange
        End Function

    End Class

    Friend NotInheritable Class OptionsFactory

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_5
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_BAKIYELER) As Button
            Return form.Button_Ara
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Panel
            Return form.Panel1
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_KasaSec
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_Yazdir = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsStackProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_Grup = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsTokenProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_VERILENSENET_TUTAR
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsType

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_5
        End Function

    End Class

End Namespace
