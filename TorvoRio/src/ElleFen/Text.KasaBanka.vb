Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator14 = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class TextFileContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnYeniKaydedilenlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TextFileConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.AçıklamaAkfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_HizliAra = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip1
        End Function

    End Class

    Friend NotInheritable Class TextFileManager

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DC_TEXT
            Return form.Text_EvrakNo
        End Function

    End Class

    Friend NotInheritable Class TextFileResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As DataGridView
            Return form.DGV_BANKA
        End Function

    End Class

    Friend NotInheritable Class TextFileStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.TümHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class TextFileTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMNO
        End Function

    End Class

End Namespace
