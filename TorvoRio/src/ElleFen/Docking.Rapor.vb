Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DockingPaneCollection

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_3
        End Function

    End Class

    Friend NotInheritable Class DockingPaneConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_TEXT)
            form.Text_IslemNo = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneDictionary

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_6
        End Function

    End Class

    Friend NotInheritable Class DockingPaneToken

        Friend Shared Function SplitMenu(ByVal report As FastReport.Report) As Boolean
            Return report.Prepare()
        End Function

    End Class

    Friend NotInheritable Class DockingPaneTree

        Friend Shared Sub SplitMenu(ByVal textObject As FastReport.TextObject, ByVal text As String)
            textObject.Text = text
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneTreeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_IADEALINANMIKTAR
        End Function

    End Class

End Namespace
