Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_AlinanSenet = value
        End Sub

    End Class

    Friend NotInheritable Class ServerQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator12
        End Function

    End Class

End Namespace
