Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ActionConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_EvrakNo
        End Function

    End Class

    Partial Friend NotInheritable Class ActionSerializer

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As Label
            Return form.Label15
        End Function

    End Class

    Partial Friend NotInheritable Class ActionSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

End Namespace
