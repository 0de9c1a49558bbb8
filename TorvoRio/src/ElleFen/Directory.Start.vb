Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DirectoryDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Boolean
            Return bilgi.FATURADURUMU_KONTROL_YUKLE()
        End Function

    End Class

End Namespace
