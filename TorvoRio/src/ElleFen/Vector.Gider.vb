Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class VectorManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA)
            form.GIDERLER_ARA()
        End Sub

    End Class

    Partial Friend NotInheritable Class VectorResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_Banka
        End Function

    End Class

End Namespace
