Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class ToolboxHelperPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip1 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.EnÇokSatılanlarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxOptions

        Friend Shared Function SplitMenu(ByVal appName As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Return GetSetting(appName, section, key, defaultValue)
        End Function

    End Class

    Friend NotInheritable Class ToolboxQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal directory As System.IO.DirectoryInfo) As System.IO.FileInfo()
            Return directory.GetFiles()
        End Function

    End Class

    Friend NotInheritable Class ToolboxSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewTextBoxColumn)
            form.Column2 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Friend NotInheritable Class ToolboxTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal functions As Class1) As String
            Return functions.URETILENBARKOD
        End Function

    End Class

End Namespace
