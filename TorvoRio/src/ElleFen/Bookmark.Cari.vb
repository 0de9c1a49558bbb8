Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BookmarkDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_KASAADI = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_IptalSil
        End Function

    End Class

    Partial Friend NotInheritable Class BookmarkEditorConditionTable

        Friend Shared Function SplitMenu(ByVal item As ToolStripItem) As String
            Return item.Text
        End Function

    End Class

    Friend NotInheritable Class BookmarkProviderProjectScope

        Friend Shared Sub SplitMenu(ByVal hareket As Cls_CariHareket, ByVal hareketId As Long, ByVal tip As Cls_CariHareket.Cari_Hareket_Tipi)
            hareket.MAKBUZ_YAZDIR(hareketId, tip)
        End Sub

    End Class

    Friend NotInheritable Class BookmarkServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnEskiKaydedilenToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.Panel2 = value
        End Sub

    End Class

End Namespace
