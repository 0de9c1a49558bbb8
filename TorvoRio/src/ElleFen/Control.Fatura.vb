Namespace ElleFen

    Partial Friend NotInheritable Class ControlScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_Yetkili
        End Function

    End Class

    Partial Friend NotInheritable Class ControlSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.BugünküFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

End Namespace
