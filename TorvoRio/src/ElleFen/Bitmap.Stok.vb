Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BitmapCollectionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapConverterPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_BARKOD
        End Function

    End Class

    Friend NotInheritable Class BitmapDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.EnDüşükMiktarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class BitmapProviderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_TEXT)
            form.Text_Alt_Grup = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class BitmapSet

        Friend Shared Function SplitMenu(ByVal path As String) As System.IO.StreamWriter
            Return New System.IO.StreamWriter(path)
        End Function

    End Class

    Friend NotInheritable Class BitmapSitePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_TEXT)
            form.Text_Ara_Grup = value
        End Sub

    End Class

End Namespace
