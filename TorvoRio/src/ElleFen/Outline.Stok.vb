Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.LABEL_ISLEMBILGI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineEventArgsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_BARKODU
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineFactoryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.EnYüksekMiktarToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineLoaderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridView)
            form.DGV_STOK = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineStreamPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_RAPOR
        End Function

    End Class

End Namespace
