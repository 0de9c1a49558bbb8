Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConnectionContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As Button
            Return form.ButtonBarkodUret
        End Function

    End Class

    Friend NotInheritable Class ConnectionConverterPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Rapor = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionDictionaryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.EnAzSatılanlarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionList

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_Stok_Ozellik
        End Function

    End Class

    Friend NotInheritable Class ConnectionSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class ConnectionTypePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

End Namespace
