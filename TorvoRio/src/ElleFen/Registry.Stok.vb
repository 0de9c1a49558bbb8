Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryDictionary

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_TEXT
            Return form.Text_Ara_Grup
        End Function

    End Class

    Friend NotInheritable Class RegistryInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_SatisKdv
        End Function

    End Class

    Friend NotInheritable Class RegistryListPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_SayimEksigi = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Label
            Return form.Label11
        End Function

    End Class

    Friend NotInheritable Class RegistryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

End Namespace
