Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As GroupBox)
            form.GroupBox1 = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeFactoryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.LABEL_ISLEMBILGI
        End Function

    End Class

    Friend NotInheritable Class TreeNodeHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label19 = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeLoaderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeSetPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_ADET
        End Function

    End Class

    Friend NotInheritable Class TreeNodeSite

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_Kodu
        End Function

    End Class

End Namespace
