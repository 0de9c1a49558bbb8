Namespace ElleFen

    Friend NotInheritable Class TextFileOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator12
        End Function

    End Class

    Friend NotInheritable Class TextFileSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Panel
            Return form.Panel2
        End Function

    End Class

End Namespace
