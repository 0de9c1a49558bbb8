Namespace ElleFen

    Friend NotInheritable Class Measurements

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ISLEM_EKLE) As Label
            Return form.Label8
        End Function

    End Class

End Namespace
