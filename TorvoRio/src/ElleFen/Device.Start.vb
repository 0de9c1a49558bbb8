Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DevicePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As BASLA) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class DeviceProviderPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Boolean
            Return bilgi.YEDEKLEME_KONTROL_YUKLE()
        End Function

    End Class

End Namespace
