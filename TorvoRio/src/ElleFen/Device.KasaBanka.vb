Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeviceConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Label
            Return form.LBL_GIRENTUTAR
        End Function

    End Class

    Partial Friend NotInheritable Class DeviceDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SonAltıAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DeviceHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ElleFen.ContextManager
            Return form.VSeperator1
        End Function

    End Class

    Friend NotInheritable Class DeviceInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class DeviceInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As CheckBox)
            form.Check_Temizle = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_GenelGelirEkle = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

    Friend NotInheritable Class DeviceScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

End Namespace
