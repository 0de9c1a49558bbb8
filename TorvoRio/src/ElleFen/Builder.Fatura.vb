Namespace ElleFen

    Friend NotInheritable Class BuilderCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Friend NotInheritable Class BuilderDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ContextManager
            Return form.VSeperator1
        End Function

    End Class

    Friend NotInheritable Class BuilderPane

        ' A text of the hidden table, which the stand-in NodeService answers.
        Friend Shared Function SplitMenu(ByVal key As Integer) As String
            Return NodeService.SplitMenu(key)
        End Function

    End Class

    Friend NotInheritable Class BuilderSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator15
        End Function

    End Class

    Friend NotInheritable Class BuilderServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.FaturaTürüAlfabetikAZToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class BuilderTokenToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip2 = value
        End Sub

    End Class

End Namespace
