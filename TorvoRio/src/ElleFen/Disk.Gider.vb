Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DiskTypeConditionTable

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.GIDERLER_LISTESI_YAZDIR
        End Function

    End Class

End Namespace
