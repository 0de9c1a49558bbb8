Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Vector

        Friend Shared Function SplitMenu() As FastReport.DataFooterBand
            Return New FastReport.DataFooterBand()
        End Function

    End Class

    Friend NotInheritable Class VectorAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As DataGridView)
            form.DGV_DATA = value
        End Sub

    End Class

    Friend NotInheritable Class VectorCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Panel
            Return form.Panel4
        End Function

    End Class

    Friend NotInheritable Class VectorEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_1
        End Function

    End Class

    Friend NotInheritable Class VectorInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Btn_Dizayn
        End Function

    End Class

    Friend NotInheritable Class VectorInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_Temizle = value
        End Sub

    End Class

    Friend NotInheritable Class VectorLayout

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_1
        End Function

    End Class

    Friend NotInheritable Class VectorList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_1
        End Function

    End Class

    Friend NotInheritable Class VectorOptionsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_Durum
        End Function

    End Class

    Friend NotInheritable Class VectorScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label14 = value
        End Sub

    End Class

    Friend NotInheritable Class VectorServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_Temizle
        End Function

    End Class

    Friend NotInheritable Class VectorSettings

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_6
        End Function

    End Class

    Friend NotInheritable Class VectorStackToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_FATURA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class VectorStream

        Friend Shared Function SplitMenu(ByVal value As Double) As Decimal
            Return CDec(value)
        End Function

    End Class

End Namespace
