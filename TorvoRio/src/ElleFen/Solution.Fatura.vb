Namespace ElleFen

    Friend NotInheritable Class SolutionConverterPartitionSettings

        ' A text of the program's resources, looked up under this name.
        Friend Shared Function SplitMenu(ByVal culture As System.Globalization.CultureInfo) As String
            Return My.Resources.ResourceManager.GetString("SolutionConverterPartitionSettings", culture)
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As TorvoRio.DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Label)
            form.LBL_TOPLAMFATURA = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionTreeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator14 = value
        End Sub

    End Class

End Namespace
