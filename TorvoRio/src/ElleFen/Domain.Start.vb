Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DomainListPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.BANKA_EKRANI
        End Function

    End Class

End Namespace
