Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TreeNodeDictionaryProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label18
        End Function

    End Class

    Friend NotInheritable Class TreeNodeFactoryProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabControl
            Return form.TabControl2
        End Function

    End Class

    Friend NotInheritable Class TreeNodeHelperProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class TreeNodeSerializerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.Button_BorcluCariSec = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeSettingsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SonÜçAydakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
