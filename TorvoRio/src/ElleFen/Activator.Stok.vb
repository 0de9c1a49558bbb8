Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivatorAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label24
        End Function

    End Class

    Friend NotInheritable Class ActivatorCollectionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As RadioButton)
            form.OPT_YUZDE = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorContextPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Label)
            form.LBL_LISTESTOK = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorInfoPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class ActivatorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_HizliAra = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorServiceProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Friend NotInheritable Class ActivatorStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn6
        End Function

    End Class

    Friend NotInheritable Class ActivatorTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.TEXT_KALANMIKTAR = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.TEXT_KRITIKMIKTAR = value
        End Sub

    End Class

End Namespace
