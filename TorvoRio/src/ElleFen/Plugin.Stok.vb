Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PluginDictionaryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabPage)
            form.TabPage1 = value
        End Sub

    End Class

    Friend NotInheritable Class PluginList

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.TEXT_BARKODU
        End Function

    End Class

    Friend NotInheritable Class PluginQueue

        Friend Shared Function SplitMenu(ByVal button As RadioButton) As Boolean
            Return button.Checked
        End Function

    End Class

    Friend NotInheritable Class PluginScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Rapor
        End Function

    End Class

    Friend NotInheritable Class PluginSetPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.AlfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class PluginSite

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_COMBO
            Return form.Combo_Ara_Grup_Gruplar
        End Function

    End Class

End Namespace
