Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MenuCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_KAYIT_ACMA
        End Function

    End Class

    Friend NotInheritable Class MenuContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Partial Friend NotInheritable Class MenuHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label13
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_9
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label21
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_Temizle
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Tutar
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemDictionary

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_3
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Button)
            form.BTN_PRO_OK = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_KASA = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_4
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemOptions

        Friend Shared Function SplitMenu(ByVal balloon As BalonBilgi) As String
            Return balloon.BALON_DEGER
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Panel
            Return form.Panel7
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Adı = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label22 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_BANKAADI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.RAPOR_CARI_BAKIYELER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_KasaSec = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuQueueProjectScope

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.RAPOR_CEK_SENET_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Friend NotInheritable Class MenuToken

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_2
        End Function

    End Class

End Namespace
