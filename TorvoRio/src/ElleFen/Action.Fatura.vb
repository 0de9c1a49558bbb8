Namespace ElleFen

    Partial Friend NotInheritable Class ActionAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_IptalSil = value
        End Sub

    End Class

    Friend NotInheritable Class ActionSettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class ActionToken

        Friend Shared Function SplitMenu(ByVal value As Object) As Long
            Return CLng(value)
        End Function

    End Class

End Namespace
