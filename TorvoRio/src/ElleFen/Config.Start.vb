Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConfigCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.GIDERLER_EKRANI
        End Function

    End Class

    Friend NotInheritable Class ConfigManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bilgi As Class_AnaMenuBilgi, ByVal value As Integer)
            bilgi.CEKSENETVADEBACKCOLOR = value
        End Sub

    End Class

End Namespace
