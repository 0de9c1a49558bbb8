Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class AssistantFactory

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DCF_TEXT
            Return form.Text_YillikGun
        End Function

    End Class

    Partial Friend NotInheritable Class AssistantFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SonBirHaftakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
