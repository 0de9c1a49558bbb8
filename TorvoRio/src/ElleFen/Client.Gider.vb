Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ClientHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Label)
            form.LBL_HAREKETSAYISI = value
        End Sub

    End Class

End Namespace
