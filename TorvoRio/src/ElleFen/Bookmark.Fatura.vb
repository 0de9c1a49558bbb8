Namespace ElleFen

    Friend NotInheritable Class BookmarkAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.Combo_Alt_Indirim
        End Function

    End Class

    Friend NotInheritable Class BookmarkLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As TorvoRio.DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Friend NotInheritable Class BookmarkLoaderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DCF_TEXT
            Return form.Text_Indirim
        End Function

    End Class

    Friend NotInheritable Class BookmarkQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SonBirAydakiFaturalarToolStripMenuItem
        End Function

    End Class

End Namespace
