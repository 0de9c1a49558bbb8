Namespace ElleFen

    Partial Friend NotInheritable Class NETWORK

        Friend Enum ERISIM_IZNI_LISTE
            Gider_Hareket_Güncelle
        End Enum

        Friend Shared Function ERISIM_IZNI(ByVal IZIN As ERISIM_IZNI_LISTE) As Boolean
            Return My.Settings.GIDER_HAREKET_GUNCELLE_IZIN
        End Function

    End Class

End Namespace
