Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class EmulatorCollection

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As Label
            Return form.Label11
        End Function

    End Class

    Partial Friend NotInheritable Class EmulatorCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

End Namespace
