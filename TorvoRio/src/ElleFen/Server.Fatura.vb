Namespace ElleFen

    Friend NotInheritable Class ServerContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.FaturaDurumuAlfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ServerStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal rows As DataGridViewRowCollection) As Integer
            Return rows.Count
        End Function

    End Class

End Namespace
