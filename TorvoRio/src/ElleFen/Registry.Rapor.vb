Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_11
        End Function

    End Class

    Friend NotInheritable Class RegistryCollectionProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_AraGrup
        End Function

    End Class

    Friend NotInheritable Class RegistryConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_11
        End Function

    End Class

    Friend NotInheritable Class RegistryDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_COMBO
            Return form.Combo_IslemTuru
        End Function

    End Class

    Friend NotInheritable Class RegistryProvider

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_10
        End Function

    End Class

    Friend NotInheritable Class RegistryResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label21 = value
        End Sub

    End Class

    Friend NotInheritable Class RegistrySet

        Friend Shared Sub SplitMenu(ByVal helper As Class1, ByVal combo As ComboBox, ByVal ds As DataSet, ByVal field As String, ByVal unique As Boolean, ByVal sorted As Boolean)
            helper.COMBO_DOLDUR(combo, ds, field, unique, sorted)
        End Sub

    End Class

    Friend NotInheritable Class RegistryStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_1
        End Function

    End Class

    Friend NotInheritable Class RegistryTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridView
            Return form.DGV_BANKA
        End Function

    End Class

    Friend NotInheritable Class RegistryTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

End Namespace
