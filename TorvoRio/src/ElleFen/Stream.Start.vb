Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamManager

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_HAREKET_EKLE) As Control
            Return form.Label_VadeTarihi
        End Function

    End Class

    Friend NotInheritable Class StreamSerializer

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.P_ANA_YEDEKLEMEBILGI
        End Function

    End Class

End Namespace
