Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DialogEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

End Namespace
