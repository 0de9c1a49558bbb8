Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ContextEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Friend NotInheritable Class ContextInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_GIREN
        End Function

    End Class

    Friend NotInheritable Class ContextInvoker

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

    End Class

    Friend NotInheritable Class ContextOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.BugünküHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ContextQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label8 = value
        End Sub

    End Class

End Namespace
