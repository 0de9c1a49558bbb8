Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ReferenceDictionaryProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Label
            Return form.LBL_ALISTUTARI
        End Function

    End Class

    Friend NotInheritable Class ReferenceEditorProjectScope

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As DataGridViewTriState)
            column.Resizable = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceInfoToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class ReferenceInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridView
            Return form.DGV_STOK
        End Function

    End Class

    Friend NotInheritable Class ReferenceScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label9
        End Function

    End Class

    Friend NotInheritable Class ReferenceSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn3 = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_SayimFazlasi = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal stok As Cls_Stok)
            stok.STOK_TANIMLAR_GRUP_ARA()
        End Sub

    End Class

End Namespace
