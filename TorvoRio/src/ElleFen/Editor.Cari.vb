Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EditorCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.BugünküHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class EditorInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SonAltıAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class EditorQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.Panel2
        End Function

    End Class

    Friend NotInheritable Class EditorServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

    Friend NotInheritable Class EditorStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

End Namespace
