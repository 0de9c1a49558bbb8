Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeviceCollection

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_AltGrup
        End Function

    End Class

    Friend NotInheritable Class DeviceDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label5 = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As ElleFen.ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Friend NotInheritable Class DeviceInfoToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Panel
            Return form.Panel_Hareket
        End Function

    End Class

    Friend NotInheritable Class DeviceInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.SıfırlaToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceLayoutPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn5
        End Function

    End Class

    Friend NotInheritable Class DeviceManagerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As GroupBox
            Return form.GroupBox2
        End Function

    End Class

    Friend NotInheritable Class DeviceOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.AlfabetikAZToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DeviceSite

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.TEXT_KODU
        End Function

    End Class

End Namespace
