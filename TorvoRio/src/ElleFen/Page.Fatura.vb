Namespace ElleFen

    Partial Friend NotInheritable Class PageContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.Button_Goster
        End Function

    End Class

    Friend NotInheritable Class PageTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

End Namespace
