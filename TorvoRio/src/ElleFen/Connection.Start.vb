Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConnectionSerializer

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.BUTTON_KRITIKSTOKBILGI
        End Function

    End Class

    Friend NotInheritable Class ConnectionStreamPartitionSettings

        Friend Shared Function SplitMenu(ByVal sunucu As Class_MSQL) As Integer
            Return sunucu.AKTIF_GONDER()
        End Function

    End Class

End Namespace
