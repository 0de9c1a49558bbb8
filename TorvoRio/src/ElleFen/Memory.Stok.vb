Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MemoryDesignerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal disposing As Boolean)
            If disposing Then form.Dispose()
        End Sub

    End Class

    Friend NotInheritable Class MemoryInfo

        Friend Shared Function SplitMenu(ByVal rows As DataRowCollection, ByVal values As Object()) As DataRow
            Return rows.Add(values)
        End Function

    End Class

    Friend NotInheritable Class MemoryLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As TextBox
            Return form.TEXT1
        End Function

    End Class

    Friend NotInheritable Class MemoryScopePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.C_TUR = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryServicePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.C_GRUP = value
        End Sub

    End Class

    Friend NotInheritable Class MemorySetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label9 = value
        End Sub

    End Class

End Namespace
