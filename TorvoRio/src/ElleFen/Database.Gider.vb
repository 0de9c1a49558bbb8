Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DatabaseFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceYeniKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SonAltıAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseToken

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DateTimePicker
            Return form.DT_AYLIKSAAT
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.ListeDizaynToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseTree

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DateTimePicker
            Return form.DT_HAFTALIKSAAT
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.ÖdemeYapToolStripMenuItem
        End Function

    End Class

End Namespace
