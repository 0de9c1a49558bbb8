Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StoreDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.Panel4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_CARIKODU
        End Function

    End Class

    Partial Friend NotInheritable Class StoreInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_BANKAADI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Partial Friend NotInheritable Class StoreSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMALACAK = value
        End Sub

    End Class

End Namespace
