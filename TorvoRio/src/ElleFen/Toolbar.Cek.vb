Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolbarEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    Friend NotInheritable Class ToolbarInvokerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.BTN_IADE
        End Function

    End Class

    Friend NotInheritable Class ToolbarSerializerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label16 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarSetProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As CheckBox
            Return form.Check_Temizle
        End Function

    End Class

    Friend NotInheritable Class ToolbarStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Friend NotInheritable Class ToolbarTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label5
        End Function

    End Class

End Namespace
