Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProcessContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Tutar = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class ProcessListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ElleFen.ContextManager
            Return form.VSeperator4
        End Function

    End Class

    Friend NotInheritable Class ProcessTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator13 = value
        End Sub

    End Class

End Namespace
