Namespace ElleFen

    Friend NotInheritable Class TemplateHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator17 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateResolverToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class TemplateSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

End Namespace
