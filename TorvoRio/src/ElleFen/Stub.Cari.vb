Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Stub

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

    Friend NotInheritable Class StubContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_BorcEkle
        End Function

    End Class

    Friend NotInheritable Class StubConverter

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Cari1
        End Function

    End Class

    Friend NotInheritable Class StubFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator11 = value
        End Sub

    End Class

    Friend NotInheritable Class StubLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Friend NotInheritable Class StubStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_NakitOdeme
        End Function

    End Class

End Namespace
