Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssistantCollectionProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_SATIS_KDV
        End Function

    End Class

    Friend NotInheritable Class AssistantContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_STOK_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class AssistantConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_12
        End Function

    End Class

    Friend NotInheritable Class AssistantDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_NakitTahsilatlar
        End Function

    End Class

    Friend NotInheritable Class AssistantEditor

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_9
        End Function

    End Class

    Friend NotInheritable Class AssistantInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMTURU = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_LISTELENENKAYIT = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantSerializer

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_4
        End Function

    End Class

    Friend NotInheritable Class AssistantSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label14
        End Function

    End Class

    Friend NotInheritable Class AssistantTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Label
            Return form.LBL_TOPLAMALACAK
        End Function

    End Class

    Friend NotInheritable Class AssistantTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label8
        End Function

    End Class

End Namespace
