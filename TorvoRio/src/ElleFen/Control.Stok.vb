Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ControlFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Tanimlar
        End Function

    End Class

    Partial Friend NotInheritable Class ControlLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.Column2
        End Function

    End Class

    Partial Friend NotInheritable Class ControlQueuePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yazdir = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator8 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_BirimCarpan
        End Function

    End Class

    Partial Friend NotInheritable Class ControlStreamPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabPage)
            form.TabPage4 = value
        End Sub

    End Class

End Namespace
