Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class AttributeManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component12 = value
        End Sub

    End Class

End Namespace
