Namespace ElleFen

    Friend NotInheritable Class DialogDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class DialogLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.CariAlfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DialogLoaderPartitionSettings

        ' A text of the program's resources, looked up under this name.
        Friend Shared Function SplitMenu(ByVal culture As System.Globalization.CultureInfo) As String
            Return My.Resources.ResourceManager.GetString("DialogLoaderPartitionSettings", culture)
        End Function

    End Class

End Namespace
