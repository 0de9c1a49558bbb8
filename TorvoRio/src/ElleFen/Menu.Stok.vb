Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class MenuItemEventArgsProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Label
            Return form.LBL_CIKANMIKTAR
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemSetPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn7
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemTablePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_KODU
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As DataGridViewColumnSortMode)
            column.SortMode = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_ADI
        End Function

    End Class

    Partial Friend NotInheritable Class MenuSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.C_BIRIM = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuSitePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label6
        End Function

    End Class

End Namespace
