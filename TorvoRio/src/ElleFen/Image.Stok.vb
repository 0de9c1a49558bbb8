Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ImageConverterPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label14 = value
        End Sub

    End Class

    Friend NotInheritable Class ImageDesignerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class ImageDictionaryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_SATISFIYATI = value
        End Sub

    End Class

    Friend NotInheritable Class ImageInfoPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Label
            Return form.LBL_LISTESTOK
        End Function

    End Class

    Friend NotInheritable Class ImageInvoker

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DCF_TEXT
            Return form.Text_AlisFiyati2
        End Function

    End Class

    Friend NotInheritable Class ImageLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.Column2 = value
        End Sub

    End Class

    Friend NotInheritable Class ImageSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridView)
            form.DGV_GRUP = value
        End Sub

    End Class

    Friend NotInheritable Class ImageSitePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As GroupBox)
            form.GroupBox5 = value
        End Sub

    End Class

    Friend NotInheritable Class ImageTypePartitionSettings

        Friend Shared Sub SplitMenu(ByVal stok As Cls_Stok)
            stok.STOK_TANIMLAR_BIRIM_LISTESI_YUKLE()
        End Sub

    End Class

End Namespace
