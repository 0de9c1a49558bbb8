Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ResourceEventArgs

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DCF_TEXT
            Return form.Text_HaftalikGun
        End Function

    End Class

    Partial Friend NotInheritable Class ResourceEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

    Partial Friend NotInheritable Class ResourceFactory

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

    Partial Friend NotInheritable Class ResourceFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Timer
            Return form.Timer1
        End Function

    End Class

End Namespace
