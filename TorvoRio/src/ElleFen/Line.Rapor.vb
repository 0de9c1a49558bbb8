Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class LineAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

    Friend NotInheritable Class LineContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.LBL_GIRISSAYISI
        End Function

    End Class

    Friend NotInheritable Class LineEventArgs

        Friend Shared Sub SplitMenu(ByVal report As FastReport.Report, ByVal preview As FastReport.Preview.PreviewControl)
            report.Preview = preview
        End Sub

    End Class

    Friend NotInheritable Class LineFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_CARI
        End Function

    End Class

    Friend NotInheritable Class LineHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_STOK_ENVANTER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class LineSite

        Friend Shared Function SplitMenu(ByVal series As System.Windows.Forms.DataVisualization.Charting.SeriesCollection, ByVal index As Integer) As System.Windows.Forms.DataVisualization.Charting.Series
            Return series(index)
        End Function

    End Class

    Friend NotInheritable Class LineStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Label
            Return form.LBL_CARIBAKIYE
        End Function

    End Class

    Friend NotInheritable Class LineStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_11
        End Function

    End Class

    Friend NotInheritable Class LineTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMBILGI
        End Function

    End Class

End Namespace
