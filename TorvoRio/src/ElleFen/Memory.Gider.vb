Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class MemoryDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_TANIMLAR = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MemoryLoader

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_EnYuksekOdenenTarih
        End Function

    End Class

    Partial Friend NotInheritable Class MemoryLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.TümHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class MemoryScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Panel
            Return form.Panel1
        End Function

    End Class

End Namespace
