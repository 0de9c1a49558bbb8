Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceQueueProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label22
        End Function

    End Class

    Friend NotInheritable Class ResourceSerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator12 = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Ekle_AlinanSenet
        End Function

    End Class

End Namespace
