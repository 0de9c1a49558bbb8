Namespace ElleFen

    Friend NotInheritable Class DriveDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.FaturaDurumuAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DriveDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ContextManager
            Return form.VSeperator4
        End Function

    End Class

End Namespace
