Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageQueueConditionTable

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.GIDERLER_ISLEM
        End Function

    End Class

    Partial Friend NotInheritable Class PackageSetPartitionSettings

        Friend Shared Function SplitMenu() As Image
            Return My.Resources.arrow_bottom
        End Function

    End Class

End Namespace
