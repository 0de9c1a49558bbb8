Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DatabaseSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnEskiKaydedilenToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label3
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.İşlemTürüAlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

End Namespace
