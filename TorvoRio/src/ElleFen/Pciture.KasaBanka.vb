Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PcitureConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_HizliAra
        End Function

    End Class

    Friend NotInheritable Class PcitureEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Friend NotInheritable Class PcitureTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DC_COMBO
            Return form.Combo_KasaKartlari
        End Function

    End Class

End Namespace
