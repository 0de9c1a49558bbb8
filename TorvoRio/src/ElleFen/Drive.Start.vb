Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bilgi As Class_AnaMenuBilgi, ByVal value As Integer)
            bilgi.YEDEKLEMEBACKCOLOR = value
        End Sub

    End Class

    Friend NotInheritable Class DriveTable

        Friend Shared Sub SplitMenu(ByVal sinif As Class1)
            sinif.PROGRAMI_KAPAT()
        End Sub

    End Class

End Namespace
