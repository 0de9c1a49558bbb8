Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssistantAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARI = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator20
        End Function

    End Class

    Friend NotInheritable Class AssistantManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ACIKLAMA
        End Function

    End Class

    Friend NotInheritable Class AssistantTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

End Namespace
