Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class LineAttribute

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_TEXT
            Return form.Text_Alt_Grup
        End Function

    End Class

    Friend NotInheritable Class LineConverterPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label5
        End Function

    End Class

    Friend NotInheritable Class LineDesignerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

    Friend NotInheritable Class LineInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As ProgressBar)
            form.ProgressBar1 = value
        End Sub

    End Class

    Friend NotInheritable Class LineListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DCF_TEXT)
            form.Text_BirimFiyat = value
        End Sub

    End Class

    Friend NotInheritable Class LineResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label8 = value
        End Sub

    End Class

    Friend NotInheritable Class LineTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Panel)
            form.Panel_Cari = value
        End Sub

    End Class

End Namespace
