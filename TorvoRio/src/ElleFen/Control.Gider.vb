Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ControlLoader

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_ToplamOdenenTutar
        End Function

    End Class

    Partial Friend NotInheritable Class ControlLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SonAltıAydakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
