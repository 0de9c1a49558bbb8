Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PaneCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_GiderEkle
        End Function

    End Class

    Friend NotInheritable Class PaneContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.İşlemTürüAlfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class PaneLayout

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Kasa2
        End Function

    End Class

    Friend NotInheritable Class PaneQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

    Friend NotInheritable Class PaneTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ACIKLAMA = value
        End Sub

    End Class

End Namespace
