Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProcessDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal tabs As TabControl, ByVal value As Boolean)
            tabs.Multiline = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessEventArgs

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Kefil_Adres
        End Function

    End Class

    Friend NotInheritable Class ProcessHelperProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_BankaSubesi = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Label
            Return form.LBL_VERILENCEK
        End Function

    End Class

    Friend NotInheritable Class ProcessSettingsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Kefil_Adres = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip1 = value
        End Sub

    End Class

End Namespace
