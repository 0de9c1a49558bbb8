Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProcessResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal yedekleme As Class_Yedekleme)
            yedekleme.YEDEKLE()
        End Sub

    End Class

End Namespace
