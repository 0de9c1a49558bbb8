Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class CultureInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component1 = value
        End Sub

    End Class

End Namespace
