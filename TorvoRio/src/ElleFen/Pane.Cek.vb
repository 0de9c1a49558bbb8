Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PaneContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class PaneDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_Senetler = value
        End Sub

    End Class

    Friend NotInheritable Class PaneLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.Button_IslemYap = value
        End Sub

    End Class

    Friend NotInheritable Class PaneResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Label)
            form.LBL_ALINANSENET = value
        End Sub

    End Class

End Namespace
