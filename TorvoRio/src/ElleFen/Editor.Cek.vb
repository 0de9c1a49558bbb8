Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EditorEditorToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

    Friend NotInheritable Class EditorToken

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Label
            Return form.Label_VadeTarihi
        End Function

    End Class

End Namespace
