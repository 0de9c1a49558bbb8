Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SelectionContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.C_BIRIM
        End Function

    End Class

    Friend NotInheritable Class SelectionInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label6 = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionStreamToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionTablePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

End Namespace
