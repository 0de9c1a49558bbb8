Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FileEditorToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DCF_TEXT)
            form.Text_Miktar = value
        End Sub

    End Class

    Friend NotInheritable Class FileHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator2
        End Function

    End Class

    Friend NotInheritable Class FileListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class FileQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_KDV
        End Function

    End Class

    Friend NotInheritable Class FileResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

    Friend NotInheritable Class FileScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Friend NotInheritable Class FileTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As GroupBox
            Return form.GroupBox1
        End Function

    End Class

    Friend NotInheritable Class FileTypePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridView)
            form.DGV_ARA_GRUP = value
        End Sub

    End Class

End Namespace
