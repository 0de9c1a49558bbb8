Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Icon

        Friend Shared Function SplitMenu() As FastReport.DataBand
            Return New FastReport.DataBand()
        End Function

    End Class

    Friend NotInheritable Class IconAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_6
        End Function

    End Class

    Friend NotInheritable Class IconContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_COMBO
            Return form.Combo_CariGrup
        End Function

    End Class

    Friend NotInheritable Class IconInfo

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataVisualization.Charting.Chart
            Return form.Chart1
        End Function

    End Class

    Friend NotInheritable Class IconLoader

        Friend Shared Function SplitMenu(ByVal report As FastReport.Report) As FastReport.Data.Dictionary
            Return report.Dictionary
        End Function

    End Class

    Friend NotInheritable Class IconSettings

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_1
        End Function

    End Class

    Friend NotInheritable Class IconStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Kodu
        End Function

    End Class

    Friend NotInheritable Class IconStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_Filtre
        End Function

    End Class

    Friend NotInheritable Class IconTableProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_AraGrup = value
        End Sub

    End Class

    Friend NotInheritable Class IconTypeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_Tur = value
        End Sub

    End Class

End Namespace
