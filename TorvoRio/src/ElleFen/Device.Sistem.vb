Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DeviceScope

        Friend Shared Function SplitMenu(ByVal tarih As Date) As Integer
            Return tarih.Hour
        End Function

    End Class

    Friend NotInheritable Class DeviceSerializer

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yazici_Makbuz
        End Function

    End Class

    Friend NotInheritable Class DeviceTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Integer)
            form.Visible = CBool(value)
        End Sub

    End Class

End Namespace
