Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PaneDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_KASA
        End Function

    End Class

    Friend NotInheritable Class PaneFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.STOK_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class PaneLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_CariSec = value
        End Sub

    End Class

    Friend NotInheritable Class PaneManager

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_8
        End Function

    End Class

    Friend NotInheritable Class PaneOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Friend NotInheritable Class PaneResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.LBL_LISTELENENKAYIT
        End Function

    End Class

    Friend NotInheritable Class PaneStack

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_12
        End Function

    End Class

    Friend NotInheritable Class PaneToken

        Friend Shared Function SplitMenu(ByVal series As System.Windows.Forms.DataVisualization.Charting.Series) As System.Windows.Forms.DataVisualization.Charting.DataPointCollection
            Return series.Points
        End Function

    End Class

End Namespace
