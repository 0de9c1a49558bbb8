Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class IconCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn1
        End Function

    End Class

    Friend NotInheritable Class IconContext

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridView
            Return form.DGV_ALT_GRUP
        End Function

    End Class

    Friend NotInheritable Class IconConverterPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As GroupBox
            Return form.GroupBox1
        End Function

    End Class

    Friend NotInheritable Class IconDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_EKLE
        End Function

    End Class

    Friend NotInheritable Class IconManagerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.C_GRUP
        End Function

    End Class

    Friend NotInheritable Class IconType

        Friend Shared Sub SplitMenu(ByVal writer As System.IO.StreamWriter, ByVal builder As System.Text.StringBuilder)
            writer.WriteLine(builder)
        End Sub

    End Class

End Namespace
