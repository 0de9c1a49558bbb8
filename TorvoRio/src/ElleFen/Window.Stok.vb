Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class WindowContextPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_KODU = value
        End Sub

    End Class

    Friend NotInheritable Class WindowFactoryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

    Friend NotInheritable Class WindowOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Panel
            Return form.Panel_Butonlar
        End Function

    End Class

    Friend NotInheritable Class WindowResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEskiKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class WindowScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_HizliAra
        End Function

    End Class

    Friend NotInheritable Class WindowSet

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridView
            Return form.DGV_BIRIM
        End Function

    End Class

    Friend NotInheritable Class WindowTablePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As CheckBox)
            form.CheckBox1 = value
        End Sub

    End Class

End Namespace
