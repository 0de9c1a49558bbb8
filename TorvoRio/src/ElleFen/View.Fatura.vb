Namespace ElleFen

    Friend NotInheritable Class ViewEventArgs

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_FaturaNo
        End Function

    End Class

    Friend NotInheritable Class ViewFactoryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator14
        End Function

    End Class

End Namespace
