Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class TextFileLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.ÖnceYeniKaydedilenlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class TextFileSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SonBirAykiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
