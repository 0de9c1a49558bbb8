Namespace ElleFen

    Friend NotInheritable Class XmlFileInfo

        Friend Shared Function SplitMenu(ByVal cells As DataGridViewCellCollection, ByVal cell As DataGridViewCell) As Integer
            Return cells.Add(cell)
        End Function

    End Class

    Friend NotInheritable Class XmlFileOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_ToptanSatisFaturasi
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

End Namespace
