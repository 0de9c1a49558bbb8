Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MethodCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Ekle_AlinanCek
        End Function

    End Class

    Friend NotInheritable Class MethodContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator2
        End Function

    End Class

    Friend NotInheritable Class MethodEventArgsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.Button_KefilCariSec = value
        End Sub

    End Class

    Friend NotInheritable Class MethodProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SonİkiHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class MethodScopeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabPage)
            form.TabPage_YapilanIslemler = value
        End Sub

    End Class

    Friend NotInheritable Class MethodSiteProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Kefil_Yetkili = value
        End Sub

    End Class

    Friend NotInheritable Class MethodStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator1
        End Function

    End Class

    Friend NotInheritable Class MethodTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_YeniKaydedilen
        End Function

    End Class

End Namespace
