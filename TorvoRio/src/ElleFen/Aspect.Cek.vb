Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_AlinanSenet
        End Function

    End Class

    Friend NotInheritable Class AspectScopeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As CheckBox)
            form.Check_Temizle = value
        End Sub

    End Class

    Friend NotInheritable Class AspectSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator13 = value
        End Sub

    End Class

End Namespace
