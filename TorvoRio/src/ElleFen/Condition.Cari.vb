Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConditionConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    Friend NotInheritable Class ConditionDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMNO
        End Function

    End Class

    Friend NotInheritable Class ConditionInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_AlacakEkle = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.BTN_EKLE = value
        End Sub

    End Class

End Namespace
