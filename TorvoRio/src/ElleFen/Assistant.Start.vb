Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssistantHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.FATURA_EKRANI
        End Function

    End Class

End Namespace
