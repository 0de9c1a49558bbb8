Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class MethodLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

End Namespace
