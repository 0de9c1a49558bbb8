Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DialogFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DC_COMBO)
            form.Combo_Birim2 = value
        End Sub

    End Class

    Friend NotInheritable Class DialogLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.TEXT_KRITIKMIKTAR
        End Function

    End Class

    Friend NotInheritable Class DialogQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator8
        End Function

    End Class

    Friend NotInheritable Class DialogScopePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ALISFIYATI = value
        End Sub

    End Class

    Friend NotInheritable Class DialogSetProjectScope

        Friend Shared Function SplitMenu(ByVal value As Boolean) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class DialogStreamPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Friend NotInheritable Class DialogTableConditionTable

        Friend Shared Function SplitMenu(ByVal row As DataGridViewRow) As Integer
            Return row.Index
        End Function

    End Class

End Namespace
