Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivatorInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_NO = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorSerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_EnYuksekTutar = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorSetProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Numarasi = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.Button_BorcluCariSec
        End Function

    End Class

    Friend NotInheritable Class ActivatorTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label8
        End Function

    End Class

End Namespace
