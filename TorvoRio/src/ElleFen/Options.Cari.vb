Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class OptionsConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SonÜçAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class OptionsEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonBirYıldakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class OptionsEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.CARI_TANIMLAR
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsHelper

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Cari2
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_BankayaGelen = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.Panel1
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator16 = value
        End Sub

    End Class

End Namespace
