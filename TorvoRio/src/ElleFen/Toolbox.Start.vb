Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxSite

        Friend Shared Function SplitMenu(ByVal forms As Object) As Form
            Return forms.KILIT_AC
        End Function

    End Class

    Friend NotInheritable Class ToolboxType

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_HAREKET_EKLE) As Control
            Return form.Text_EvrakNo
        End Function

    End Class

End Namespace
