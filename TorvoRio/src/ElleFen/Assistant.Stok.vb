Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssistantFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn4
        End Function

    End Class

    Friend NotInheritable Class AssistantInvokerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabPage
            Return form.TabPage2
        End Function

    End Class

    Friend NotInheritable Class AssistantListPartitionSettings

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.AllowUserToResizeRows = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantOptionsProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class AssistantProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label23 = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

    Friend NotInheritable Class AssistantService

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_Tur
        End Function

    End Class

    Friend NotInheritable Class AssistantToken

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DCF_TEXT
            Return form.Text_Miktar
        End Function

    End Class

    Friend NotInheritable Class AssistantTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal tabs As TabControl, ByVal page As TabPage)
            tabs.SelectedTab = page
        End Sub

    End Class

End Namespace
