Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class QueueStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Label)
            form.LBL_GIDER_TUTARI = value
        End Sub

    End Class

End Namespace
