Namespace ElleFen

    Friend NotInheritable Class ClientEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.IRSALIYE_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class ClientManager

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.COMBO_CARIKARTI
        End Function

    End Class

    Friend NotInheritable Class ClientTokenToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Senet_Tahsilat_Odeme = value
        End Sub

    End Class

End Namespace
