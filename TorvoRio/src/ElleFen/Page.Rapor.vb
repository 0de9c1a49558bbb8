Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PageDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As DataGridView)
            form.DGV_VIEW = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PageDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_Ara = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PageEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_4
        End Function

    End Class

    Partial Friend NotInheritable Class PageLayout

        Friend Shared Function SplitMenu(ByVal value As Double) As Double
            Return Math.Round(value)
        End Function

    End Class

    Partial Friend NotInheritable Class PageLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridView)
            form.DGV_BANKA = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PageProviderProjectScope

        Friend Shared Function SplitMenu(ByVal sorgu As Class_Query, ByVal STOK_KODU As String, ByVal STOK_BARKODU As String, ByVal STOK_ADI As String, ByVal STOK_TUR As String, ByVal STOK_GRUP As String, ByVal STOK_ARA_GRUP As String, ByVal STOK_ALT_GRUP As String, ByVal STOK_DURUM As String, ByVal FILTRE As String, ByVal STOK_BIRIM As String, ByVal STOK_ALT_BIRIM As String, ByVal KRITIKSEVIYE As String, ByVal IADE As String) As DataSet
            Return sorgu.RAPOR___STOK_ENVANTER_LISTESI_QUERY(STOK_KODU, STOK_BARKODU, STOK_ADI, STOK_TUR, STOK_GRUP, STOK_ARA_GRUP, STOK_ALT_GRUP, STOK_DURUM, FILTRE, STOK_BIRIM, STOK_ALT_BIRIM, KRITIKSEVIYE, IADE)
        End Function

    End Class

    Partial Friend NotInheritable Class PageQueue

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_10
        End Function

    End Class

    Friend NotInheritable Class PageServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As DataGridViewTextBoxColumn)
            form.Column4 = value
        End Sub

    End Class

    Friend NotInheritable Class PageSite

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_10
        End Function

    End Class

End Namespace
