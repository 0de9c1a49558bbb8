Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NodeDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.LBL_LISTELENENKAYIT
        End Function

    End Class

    Friend NotInheritable Class NodeEditor

        Friend Shared Function SplitMenu() As FastReport.TextObject
            Return New FastReport.TextObject()
        End Function

    End Class

    Friend NotInheritable Class NodeInvoker

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_6
        End Function

    End Class

    Friend NotInheritable Class NodeListProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_TEXT
            Return form.Text_IslemNo
        End Function

    End Class

    Friend NotInheritable Class NodeManagerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Panel)
            form.Panel2 = value
        End Sub

    End Class

    Friend NotInheritable Class NodeOptions

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_4
        End Function

    End Class

    Friend NotInheritable Class NodeProviderProjectScope

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.RAPOR_KASA_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Friend NotInheritable Class NodeSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridView)
            form.DGV_CARI = value
        End Sub

    End Class

    Friend NotInheritable Class NodeTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH2
        End Function

    End Class

End Namespace
