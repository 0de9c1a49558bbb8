Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OperatorProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component4 = value
        End Sub

    End Class

End Namespace
