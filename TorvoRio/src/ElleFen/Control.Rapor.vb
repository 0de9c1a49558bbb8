Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ControlConditionTable

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Partial Friend NotInheritable Class ControlContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_KaydiAc = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label8
        End Function

    End Class

    Partial Friend NotInheritable Class ControlScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label12
        End Function

    End Class

    Partial Friend NotInheritable Class ControlSerializerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_AltBirim = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label18 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlSite

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_3
        End Function

    End Class

    Partial Friend NotInheritable Class ControlStack

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_7
        End Function

    End Class

    Partial Friend NotInheritable Class ControlStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As Button
            Return form.Button_Ara
        End Function

    End Class

    Partial Friend NotInheritable Class ControlTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Panel
            Return form.Panel7
        End Function

    End Class

End Namespace
