Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class IconStackToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_EnDusukTutar = value
        End Sub

    End Class

    Friend NotInheritable Class IconTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_EskiKaydedilen
        End Function

    End Class

End Namespace
