Namespace ElleFen

    Friend NotInheritable Class ActivityEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.CARİAlfabetikAZToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ActivityInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.CariAlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_MalAlimIadeFaturasi
        End Function

    End Class

End Namespace
