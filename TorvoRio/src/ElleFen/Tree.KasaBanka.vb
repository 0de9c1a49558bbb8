Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Friend NotInheritable Class TreeNodeEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator12 = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_VirmanGiris
        End Function

    End Class

    Friend NotInheritable Class TreeNodeHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnDüşükGirenTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TreeNodeLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator14
        End Function

    End Class

    Friend NotInheritable Class TreeNodeLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Banka1 = value
        End Sub

    End Class

    Friend NotInheritable Class TreeNodeProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Kasa_Kartlari
        End Function

    End Class

    Friend NotInheritable Class TreeNodeSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Tutar
        End Function

    End Class

    Friend NotInheritable Class TreeNodeSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label22
        End Function

    End Class

    Friend NotInheritable Class TreeNodeStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class TreeNodeTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip1 = value
        End Sub

    End Class

End Namespace
