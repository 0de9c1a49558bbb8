Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekÇıkanTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DriveContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMCEKILEN = value
        End Sub

    End Class

    Friend NotInheritable Class DriveConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYeniKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DriveLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.İşlemTürüAlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DriveOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label22 = value
        End Sub

    End Class

    Friend NotInheritable Class DriveSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SonÜçAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DriveTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

End Namespace
