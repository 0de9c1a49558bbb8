Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

    Friend NotInheritable Class DriveManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label1
        End Function

    End Class

End Namespace
