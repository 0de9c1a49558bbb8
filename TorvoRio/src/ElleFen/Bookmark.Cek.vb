Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BookmarkHelperProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label12
        End Function

    End Class

    Friend NotInheritable Class BookmarkListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class BookmarkSetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

End Namespace
