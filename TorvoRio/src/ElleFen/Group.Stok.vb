Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GroupCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label11 = value
        End Sub

    End Class

    Friend NotInheritable Class GroupContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_TopluFiyatGuncelle
        End Function

    End Class

    Friend NotInheritable Class GroupEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class GroupEventArgsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class GroupInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Friend NotInheritable Class GroupLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.DataGridViewTextBoxColumn2 = value
        End Sub

    End Class

    Friend NotInheritable Class GroupListPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_GRUP
        End Function

    End Class

    Friend NotInheritable Class GroupSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Friend NotInheritable Class GroupSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal functions As Class1, ByVal box As TextBox, ByVal firstThree As String)
            functions.EAN8_URET(box, firstThree)
        End Sub

    End Class

    Friend NotInheritable Class GroupTokenToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.LABEL_STOKBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class GroupToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label18
        End Function

    End Class

End Namespace
