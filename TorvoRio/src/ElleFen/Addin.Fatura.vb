Namespace ElleFen

    Friend NotInheritable Class AddinDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_ToptanSatisIadeFaturasi = value
        End Sub

    End Class

    Friend NotInheritable Class AddinOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SonBirYıldakiFaturalarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AddinServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator16 = value
        End Sub

    End Class

    Friend NotInheritable Class AddinTree

        Friend Shared Sub SplitMenu(ByVal cell As DataGridViewComboBoxCell, ByVal value As DataGridViewComboBoxDisplayStyle)
            cell.DisplayStyle = value
        End Sub

    End Class

End Namespace
