Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ClientInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

    Friend NotInheritable Class ClientLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As GroupBox)
            form.GroupBox4 = value
        End Sub

    End Class

    Friend NotInheritable Class ClientLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal value As String) As String
            Return Trim(value)
        End Function

    End Class

    Friend NotInheritable Class ClientOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Friend NotInheritable Class ClientSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabControl
            Return form.TabControl1
        End Function

    End Class

    Friend NotInheritable Class ClientSetToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Panel
            Return form.Panel_Cari
        End Function

    End Class

    Friend NotInheritable Class ClientSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_SATISFIYATI
        End Function

    End Class

    Friend NotInheritable Class ClientStreamPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_TEXT)
            form.Text_Birim = value
        End Sub

    End Class

    Friend NotInheritable Class ClientTablePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BARKOD_YAZDIR, ByVal disposing As Boolean)
            If disposing Then form.Dispose()
        End Sub

    End Class

End Namespace
