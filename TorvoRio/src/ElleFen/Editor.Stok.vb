Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EditorAttributePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Label
            Return form.LBL_LISTESTOK
        End Function

    End Class

    Friend NotInheritable Class EditorDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class EditorManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_GRUP = value
        End Sub

    End Class

    Friend NotInheritable Class EditorProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal button As RadioButton, ByVal value As Boolean)
            button.TabStop = value
        End Sub

    End Class

    Friend NotInheritable Class EditorProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_HAREKETLER, ByVal disposing As Boolean)
            If disposing Then form.Dispose()
        End Sub

    End Class

    Friend NotInheritable Class EditorResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Label
            Return form.LBL_TOPLAMSTOK
        End Function

    End Class

    Friend NotInheritable Class EditorStreamPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As GroupBox
            Return form.GroupBox4
        End Function

    End Class

End Namespace
