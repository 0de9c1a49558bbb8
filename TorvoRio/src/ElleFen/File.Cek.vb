Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FileEditorProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

End Namespace
