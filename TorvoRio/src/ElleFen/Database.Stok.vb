Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DatabaseContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.EnÇokSatılanlarToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseDesignerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewButtonColumn
            Return form.DataGridViewButtonColumn2
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As RadioButton)
            form.OPT_TUTAR = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DCF_TEXT)
            form.TEXT_TUTAR = value
        End Sub

    End Class

End Namespace
