Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class SolutionDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.KASA_VARSAYILAN_YAPMA
        End Function

    End Class

End Namespace
