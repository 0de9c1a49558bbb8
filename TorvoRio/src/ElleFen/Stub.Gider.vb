Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StubInvoker

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Gider
        End Function

    End Class

    Partial Friend NotInheritable Class StubInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

End Namespace
