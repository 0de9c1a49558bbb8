Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PcitureCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.CARI_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class PcitureConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label15
        End Function

    End Class

    Friend NotInheritable Class PcitureEditor

        Friend Shared Function SplitMenu(ByVal form As RAPORLAR_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class PcitureInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Label
            Return form.LABEL_ISLEMBILGI
        End Function

    End Class

    Friend NotInheritable Class PcitureLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label15
        End Function

    End Class

    Friend NotInheritable Class PcitureLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_Ara = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_CIKISSAYISI = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureSite

        Friend Shared Function SplitMenu() As FastReport.Report
            Return New FastReport.Report()
        End Function

    End Class

    Friend NotInheritable Class PcitureTable

        Friend Shared Function SplitMenu(ByVal connections As FastReport.Data.ConnectionCollection, ByVal index As Integer) As FastReport.Data.DataConnectionBase
            Return connections(index)
        End Function

    End Class

    Friend NotInheritable Class PcitureTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_ALISTUTARI
        End Function

    End Class

    Friend NotInheritable Class PcitureTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel7 = value
        End Sub

    End Class

End Namespace
