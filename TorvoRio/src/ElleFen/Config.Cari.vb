Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConfigOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

    Friend NotInheritable Class ConfigResolver

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Friend NotInheritable Class ConfigSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_VirmanGiris = value
        End Sub

    End Class

End Namespace
