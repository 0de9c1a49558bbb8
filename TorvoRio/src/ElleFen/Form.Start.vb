Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FormTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal evtevik As Class_Evtevik) As String
            Return evtevik.ISLEM_KONTROL_URET_RANDOM()
        End Function

    End Class

End Namespace
