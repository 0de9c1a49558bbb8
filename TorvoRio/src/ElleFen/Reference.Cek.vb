Imports TorvoRio

Namespace ElleFen

    Partial Class ReferenceConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label21 = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceEditorToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_FaturaEkle = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

End Namespace
