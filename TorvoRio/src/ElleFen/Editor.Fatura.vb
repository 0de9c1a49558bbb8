Namespace ElleFen

    Friend NotInheritable Class EditorConverterToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Banka_Tahsilat_Odeme
        End Function

    End Class

    Friend NotInheritable Class EditorEventArgsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

    Friend NotInheritable Class EditorHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

End Namespace
