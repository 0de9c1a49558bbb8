Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivatorEditorToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As DataGridViewTextBoxColumn
            Return form.Column2
        End Function

    End Class

    Friend NotInheritable Class ActivatorInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Kodu = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel3 = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorLoaderProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Button
            Return form.Button_Ara
        End Function

    End Class

    Friend NotInheritable Class ActivatorResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Button)
            form.Button_MiktarDusur = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Friend NotInheritable Class ActivatorStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_TEXT
            Return form.Text_EvrakNo
        End Function

    End Class

End Namespace
