Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DirectoryDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_5
        End Function

    End Class

    Friend NotInheritable Class DirectoryDictionaryProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_Birim = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.LBL_CIKISSAYISI
        End Function

    End Class

    Friend NotInheritable Class DirectoryOptions

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_12
        End Function

    End Class

    Friend NotInheritable Class DirectoryProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class DirectorySerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_KasaSec = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryStreamToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_CARI_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class DirectoryTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Banka = value
        End Sub

    End Class

End Namespace
