Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class LineSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.BANKA_VARSAYILAN_YAPMA
        End Function

    End Class

End Namespace
