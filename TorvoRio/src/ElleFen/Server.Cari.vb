Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Friend NotInheritable Class ServerTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnYüksekÇıkanTutarToolStripMenuItem
        End Function

    End Class

End Namespace
