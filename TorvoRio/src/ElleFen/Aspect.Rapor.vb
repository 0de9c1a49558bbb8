Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_11
        End Function

    End Class

    Friend NotInheritable Class AspectHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class AspectInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

    Friend NotInheritable Class AspectLayout

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_10
        End Function

    End Class

    Friend NotInheritable Class AspectQueueProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As CheckBox
            Return form.Check_TarihEkle
        End Function

    End Class

    Friend NotInheritable Class AspectSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label18 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectType

        Friend Shared Sub SplitMenu(ByVal points As System.Windows.Forms.DataVisualization.Charting.DataPointCollection, ByVal xValue As Object, ByVal yValues As Object())
            points.AddXY(xValue, yValues)
        End Sub

    End Class

End Namespace
