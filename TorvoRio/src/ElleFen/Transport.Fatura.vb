Namespace ElleFen

    Friend NotInheritable Class TransportStack

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ISLEM_EKLE) As Label
            Return form.Label1
        End Function

    End Class

End Namespace
