Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StoreCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As String)
            control.Tag = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_GIREN
        End Function

    End Class

    Partial Friend NotInheritable Class StoreManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As TextBox)
            form.TEXT1 = value
        End Sub

    End Class

End Namespace
