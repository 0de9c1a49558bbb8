Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DockingPaneListPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label14
        End Function

    End Class

    Friend NotInheritable Class DockingPaneResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneStackPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label26
        End Function

    End Class

End Namespace
