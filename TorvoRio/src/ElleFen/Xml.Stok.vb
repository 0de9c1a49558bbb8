Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileConditionTable

        Friend Shared Sub SplitMenu(ByVal box As GroupBox, ByVal value As String)
            box.Text = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileOptionsProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As DataGridView
            Return form.DGV_STOK
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileStackToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Panel)
            form.Panel3 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class XmlFileTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewButtonColumn)
            form.C_TUR_SIL = value
        End Sub

    End Class

End Namespace
