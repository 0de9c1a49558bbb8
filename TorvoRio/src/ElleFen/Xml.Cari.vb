Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class XmlFileServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnYeniKaydedilenlerToolStripMenuItem
        End Function

    End Class

End Namespace
