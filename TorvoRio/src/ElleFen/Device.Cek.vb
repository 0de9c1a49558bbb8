Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DeviceDesignerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label9
        End Function

    End Class

    Friend NotInheritable Class DeviceDictionary

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Panel
            Return form.Panel_Ciro
        End Function

    End Class

    Friend NotInheritable Class DeviceEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_VerilenSenet
        End Function

    End Class

    Friend NotInheritable Class DeviceQueueProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabControl)
            form.TabControl2 = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_TUTAR
        End Function

    End Class

    Friend NotInheritable Class DeviceTree

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Borclu_Yetkili
        End Function

    End Class

End Namespace
