Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PcitureFactory

        Friend Shared Sub SplitMenu(ByVal cell As DataGridViewCell, ByVal value As Boolean)
            cell.Selected = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureManager

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_Garanti
        End Function

    End Class

    Friend NotInheritable Class PcitureOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class PcitureScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Button
            Return form.Button_Kaydet_Grup
        End Function

    End Class

    Friend NotInheritable Class PcitureSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class PcitureSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As ElleFen.ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureSitePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As GroupBox)
            form.GroupBox2 = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureStackPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

End Namespace
