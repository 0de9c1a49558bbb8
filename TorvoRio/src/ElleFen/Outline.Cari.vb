Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.AçıklamaAlfabetikAZToolStripMenuItem
        End Function

    End Class

End Namespace
