Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CurrencyOps

        Friend Shared Function GetRate(ByVal helper As Class1, ByVal text As String) As String
            Return helper.C_TEXT(text)
        End Function

    End Class

End Namespace
