Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmptyValues

        Friend Shared ReadOnly NoForm As CARI_HAREKET_EKLE = Nothing

    End Class

End Namespace
