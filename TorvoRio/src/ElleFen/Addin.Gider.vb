Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class AddinTable

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Giderler, ByVal id As Long, ByVal column As String)
            sql.GIDER_HAREKET_SIL(id, column)
        End Sub

    End Class

    Partial Friend NotInheritable Class AddinTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.AlfabetikAZToolStripMenuItem
        End Function

    End Class

End Namespace
