Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DomainAttributeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabPage)
            form.TabPage_Kefil = value
        End Sub

    End Class

    Friend NotInheritable Class DomainDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator10
        End Function

    End Class

    Friend NotInheritable Class DomainSerializerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.Button_Kaydet = value
        End Sub

    End Class

    Friend NotInheritable Class DomainTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.Button_CariSec
        End Function

    End Class

    Friend NotInheritable Class DomainTreeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label17 = value
        End Sub

    End Class

End Namespace
