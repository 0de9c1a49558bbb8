Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Btn_Dizayn = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxFactoryToolboxLayout

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.AppWorkspace
        End Function

    End Class

    Friend NotInheritable Class ToolboxInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label18
        End Function

    End Class

    Friend NotInheritable Class ToolboxLayoutProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMALACAK = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_Temizle = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class ToolboxQueueToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.BANKA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class ToolboxServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Btn_Dizayn = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Tutar
        End Function

    End Class

    Friend NotInheritable Class ToolboxTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class ToolboxTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH2
        End Function

    End Class

End Namespace
