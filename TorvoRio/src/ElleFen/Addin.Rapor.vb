Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AddinDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_COMBO
            Return form.Combo_Filtre
        End Function

    End Class

    Friend NotInheritable Class AddinEditorToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_CEK_SENET_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class AddinLayout

        Friend Shared Function SplitMenu(ByVal report As FastReport.Report) As FastReport.Report
            Return report.Report
        End Function

    End Class

    Friend NotInheritable Class AddinLoaderProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As CheckBox
            Return form.Check_TarihEkle
        End Function

    End Class

    Friend NotInheritable Class AddinProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal value As Integer)
            toolTip.InitialDelay = value
        End Sub

    End Class

    Friend NotInheritable Class AddinStack

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_1
        End Function

    End Class

    Friend NotInheritable Class AddinTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ACIKLAMA
        End Function

    End Class

End Namespace
