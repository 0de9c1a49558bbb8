Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class HelperCalls

        Friend Shared Function Donustur(ByVal helper As Class1, ByVal text As String) As String
            Return helper.C_TEXT(text)
        End Function

    End Class

End Namespace
