Namespace ElleFen

    Friend NotInheritable Class DirectoryFactory

        Friend Shared Sub SplitMenu(ByVal rows As DataGridViewRowCollection, ByVal index As Integer, ByVal row As DataGridViewRow)
            rows.Insert(index, row)
        End Sub

    End Class

    Friend NotInheritable Class DirectoryListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator13 = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryScopePartitionSettings

        ' A text of the program's resources, looked up under this name.
        Friend Shared Function SplitMenu(ByVal culture As System.Globalization.CultureInfo) As String
            Return My.Resources.ResourceManager.GetString("DirectoryScopePartitionSettings", culture)
        End Function

    End Class

End Namespace
