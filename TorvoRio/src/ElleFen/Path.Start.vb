Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Integer
            Return bilgi.GIDERLERKONTROLBACKCOLOR
        End Function

    End Class

End Namespace
