Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class Solution

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DC_TEXT
            Return form.Text_GiderAdi
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_Odenen
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_SIL = value
        End Sub

    End Class

End Namespace
