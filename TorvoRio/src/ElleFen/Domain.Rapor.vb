Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DomainHelper

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_3
        End Function

    End Class

    Friend NotInheritable Class DomainInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class DomainList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_7
        End Function

    End Class

    Friend NotInheritable Class DomainScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_9
        End Function

    End Class

    Friend NotInheritable Class DomainSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_BAKIYELER) As DataGridView
            Return form.DGV_BANKA
        End Function

    End Class

    Friend NotInheritable Class DomainSite

        Friend Shared Sub SplitMenu(ByVal point As System.Windows.Forms.DataVisualization.Charting.DataPoint, ByVal text As String)
            point.Label = text
        End Sub

    End Class

    Friend NotInheritable Class DomainTokenProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH1
        End Function

    End Class

End Namespace
