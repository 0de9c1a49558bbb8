Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssemblyCollection

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridView
            Return form.DGV_TUR
        End Function

    End Class

    Friend NotInheritable Class AssemblyContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

    Friend NotInheritable Class AssemblyDesigner

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.TEXT_STOKADI
        End Function

    End Class

    Friend NotInheritable Class AssemblyHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Label
            Return form.LBL_ISLEMBILGI
        End Function

    End Class

    Friend NotInheritable Class AssemblyInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridView)
            form.DGV_BIRIM = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyProviderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_ListeDizayn
        End Function

    End Class

    Friend NotInheritable Class AssemblyScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label10
        End Function

    End Class

    Friend NotInheritable Class AssemblySitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Friend NotInheritable Class AssemblyTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Button
            Return form.Button_Kaydet_AltGrup
        End Function

    End Class

End Namespace
