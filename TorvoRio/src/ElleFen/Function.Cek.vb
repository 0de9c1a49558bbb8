Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FunctionConverterToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.Button_Sil = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_ISLEM_TURU
        End Function

    End Class

    Friend NotInheritable Class FunctionQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

    Friend NotInheritable Class FunctionSetProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.Button_KefilCariSec
        End Function

    End Class

    Friend NotInheritable Class FunctionStack

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Friend NotInheritable Class FunctionTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

End Namespace
