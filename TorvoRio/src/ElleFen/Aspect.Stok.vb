Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectCollectionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn6 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sil
        End Function

    End Class

    Friend NotInheritable Class AspectEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Label)
            form.LBL_TOPLAMADET = value
        End Sub

    End Class

    Friend NotInheritable Class AspectOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

    Friend NotInheritable Class AspectQueuePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn1 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_GOSTER, ByVal disposing As Boolean)
            If disposing Then form.Dispose()
        End Sub

    End Class

    Friend NotInheritable Class AspectSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Label)
            form.LBL_LISTESTOK = value
        End Sub

    End Class

End Namespace
