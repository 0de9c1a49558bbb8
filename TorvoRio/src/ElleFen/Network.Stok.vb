Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NetworkAttributePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class NetworkLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabPage
            Return form.TabPage1
        End Function

    End Class

    Friend NotInheritable Class NetworkManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_TopluFiyatGuncelle = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

    Friend NotInheritable Class NetworkStreamPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_SayimFazlasi
        End Function

    End Class

    Friend NotInheritable Class NetworkTable

        Friend Shared Function SplitMenu(ByVal form As Form) As String
            Return form.Name
        End Function

    End Class

    Friend NotInheritable Class NetworkTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip1
        End Function

    End Class

    Friend NotInheritable Class NetworkTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridView
            Return form.DGV_STOK
        End Function

    End Class

End Namespace
