Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateContext

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_3
        End Function

    End Class

    Friend NotInheritable Class TemplateDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As DataGridViewTextBoxColumn)
            form.Column3 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Cari = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH2
        End Function

    End Class

    Friend NotInheritable Class TemplateScopeProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_COMBO
            Return form.Combo_Durum
        End Function

    End Class

    Friend NotInheritable Class TemplateSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_BankaSec = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_11
        End Function

    End Class

End Namespace
