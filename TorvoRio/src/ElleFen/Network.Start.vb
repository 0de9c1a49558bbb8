Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NetworkDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Integer
            Return bilgi.KRITIKSTOKBACKCOLOR
        End Function

    End Class

    Friend NotInheritable Class NetworkResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.CARI_EKRANI
        End Function

    End Class

End Namespace
