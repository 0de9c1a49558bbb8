Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AspectConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.BugünküHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class AspectLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnDüşükGirenTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AspectSetProjectScope

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_SORGULA
        End Function

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class AspectTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMNO = value
        End Sub

    End Class

End Namespace
