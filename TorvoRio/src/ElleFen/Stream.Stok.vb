Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As GroupBox
            Return form.GroupBox3
        End Function

    End Class

    Friend NotInheritable Class StreamDictionaryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_TEXT)
            form.Text_Grup = value
        End Sub

    End Class

    Friend NotInheritable Class StreamHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

    Friend NotInheritable Class StreamInfoPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Label
            Return form.LBL_TOPLAMADET
        End Function

    End Class

    Friend NotInheritable Class StreamListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label23
        End Function

    End Class

    Friend NotInheritable Class StreamLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As RadioButton
            Return form.OPT_YUZDE
        End Function

    End Class

    Friend NotInheritable Class StreamOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabPage)
            form.TabPage2 = value
        End Sub

    End Class

    Friend NotInheritable Class StreamSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn1 = value
        End Sub

    End Class

    Friend NotInheritable Class StreamTablePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label8
        End Function

    End Class

End Namespace
