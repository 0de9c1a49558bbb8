Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GroupDesigner

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class GroupScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_AlacakEkle
        End Function

    End Class

    Friend NotInheritable Class GroupSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_NakitOdeme = value
        End Sub

    End Class

End Namespace
