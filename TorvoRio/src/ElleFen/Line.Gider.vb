Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class LineInfo

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DC_COMBO
            Return form.Combo_OdemeAraligi
        End Function

    End Class

    Partial Friend NotInheritable Class LineInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

    Partial Friend NotInheritable Class LineSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ADI = value
        End Sub

    End Class

End Namespace
