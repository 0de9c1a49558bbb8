Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_YeniKaydedilen = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label17
        End Function

    End Class

    Friend NotInheritable Class ConditionSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_EskiKaydedilen = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionStreamProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DateTimePicker)
            form.DT_TARIH = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionToken

        Friend Shared Sub SplitMenu(ByVal form As Form)
            form.Close()
        End Sub

    End Class

    Friend NotInheritable Class ConditionTreeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_VerilenCek = value
        End Sub

    End Class

End Namespace
