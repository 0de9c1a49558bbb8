Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NetworkEventArgsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

End Namespace
