Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ViewFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Label
            Return form.LBL_BORCLUCARISAYISI
        End Function

    End Class

    Friend NotInheritable Class ViewHelperProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DataGridView
            Return form.DGV_STOK
        End Function

    End Class

    Friend NotInheritable Class ViewOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMNO = value
        End Sub

    End Class

    Friend NotInheritable Class ViewProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_CARIKODU
        End Function

    End Class

    Friend NotInheritable Class ViewResolver

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_7
        End Function

    End Class

    Friend NotInheritable Class ViewSettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Button
            Return form.BTN_PRO_OK
        End Function

    End Class

    Friend NotInheritable Class ViewSite

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_7
        End Function

    End Class

    Friend NotInheritable Class ViewType

        Friend Shared Sub SplitMenu(ByVal report As FastReport.Report, ByVal table As DataTable, ByVal name As String)
            report.RegisterData(table, name)
        End Sub

    End Class

End Namespace
