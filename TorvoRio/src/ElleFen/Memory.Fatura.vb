Namespace ElleFen

    Friend NotInheritable Class MemoryCollectionPartitionSettings

        ' A text of the program's resources, looked up under this name.
        Friend Shared Function SplitMenu(ByVal culture As System.Globalization.CultureInfo) As String
            Return My.Resources.ResourceManager.GetString("MemoryCollectionPartitionSettings", culture)
        End Function

    End Class

    Friend NotInheritable Class MemoryHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As Button
            Return form.Button_sorgula
        End Function

    End Class

    Friend NotInheritable Class MemoryInvokerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Label
            Return form.Label_IslemKartBakiye
        End Function

    End Class

    Friend NotInheritable Class MemoryProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_ToptanSatisIadeFaturasi
        End Function

    End Class

    Friend NotInheritable Class MemorySettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_PerakendeSatisFaturasi
        End Function

    End Class

    Friend NotInheritable Class MemoryTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

End Namespace
