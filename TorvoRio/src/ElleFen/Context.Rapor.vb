Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ContextCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Filtre = value
        End Sub

    End Class

    Friend NotInheritable Class ContextContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_GIRISSAYISI = value
        End Sub

    End Class

    Friend NotInheritable Class ContextDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal value As ToolTipIcon)
            toolTip.ToolTipIcon = value
        End Sub

    End Class

    Friend NotInheritable Class ContextFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.BANKA_KARTLAR_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class ContextHelper

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_9
        End Function

    End Class

    Friend NotInheritable Class ContextList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_2
        End Function

    End Class

    Friend NotInheritable Class ContextLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARIKODU = value
        End Sub

    End Class

    Friend NotInheritable Class ContextQueueProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Friend NotInheritable Class ContextQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As DataGridView
            Return form.DGV_VIEW
        End Function

    End Class

    Friend NotInheritable Class ContextSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label23 = value
        End Sub

    End Class

    Friend NotInheritable Class ContextSiteProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Panel)
            form.Panel4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ContextTree

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_5
        End Function

    End Class

    Partial Friend NotInheritable Class ContextTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMNO
        End Function

    End Class

End Namespace
