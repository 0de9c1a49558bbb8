Namespace ElleFen

    Friend NotInheritable Class ProcessCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class ProcessEditor

        Friend Shared Function SplitMenu(ByVal value As String) As Long
            Return CLng(value)
        End Function

    End Class

    Friend NotInheritable Class ProcessManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.ÖnceEskiKaydedilenlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ProcessSerializer

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.COMBO_CARIKARTI
        End Function

    End Class

    Friend NotInheritable Class ProcessSetToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_PerakendeSatisIadeFaturasi
        End Function

    End Class

    Friend NotInheritable Class ProcessToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.ComboSatirIndirim
        End Function

    End Class

End Namespace
