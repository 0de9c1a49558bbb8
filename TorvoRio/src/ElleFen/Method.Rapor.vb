Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MethodAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_3
        End Function

    End Class

    Friend NotInheritable Class MethodCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Friend NotInheritable Class MethodContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_COMBO
            Return form.Combo_Filtre
        End Function

    End Class

    Friend NotInheritable Class MethodEditorProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DataGridView
            Return form.DGV_CEKSENET
        End Function

    End Class

    Friend NotInheritable Class MethodFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label8 = value
        End Sub

    End Class

    Friend NotInheritable Class MethodLayoutProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_ALINANSENET
        End Function

    End Class

    Friend NotInheritable Class MethodProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Friend NotInheritable Class MethodSerializer

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_11
        End Function

    End Class

    Friend NotInheritable Class MethodServiceProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_Tur
        End Function

    End Class

    Friend NotInheritable Class MethodToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_BANKA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

End Namespace
