Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AddinCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnYüksekGirenTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AddinConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_GelirEkle
        End Function

    End Class

    Friend NotInheritable Class AddinContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Button
            Return form.Button_BankaSec2
        End Function

    End Class

    Friend NotInheritable Class AddinDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.AçıklamaAlfabetikAZToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AddinEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonBirHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class AddinInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel4 = value
        End Sub

    End Class

    Friend NotInheritable Class AddinLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

    Friend NotInheritable Class AddinSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.Panel2
        End Function

    End Class

    Friend NotInheritable Class AddinSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Banka2 = value
        End Sub

    End Class

End Namespace
