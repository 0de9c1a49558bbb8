Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProjectAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_3
        End Function

    End Class

    Friend NotInheritable Class ProjectEventArgs

        Friend Shared Sub SplitMenu(ByVal points As System.Windows.Forms.DataVisualization.Charting.DataPointCollection)
            points.Clear()
        End Sub

    End Class

    Friend NotInheritable Class ProjectHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label5
        End Function

    End Class

    Friend NotInheritable Class ProjectList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_9
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectManager

        Friend Shared Function SplitMenu(ByVal chart As System.Windows.Forms.DataVisualization.Charting.Chart) As System.Windows.Forms.DataVisualization.Charting.SeriesCollection
            Return chart.Series
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectProvider

        Friend Shared Function SplitMenu(ByVal form As RAPORLAR_ANA) As Panel
            Return form.Panel_Mdi
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectScopeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label12 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DateTimePicker)
            form.DT_TARIH1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ACIKLAMA
        End Function

    End Class

End Namespace
