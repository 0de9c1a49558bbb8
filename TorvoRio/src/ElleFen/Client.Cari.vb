Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ClientDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Friend NotInheritable Class ClientTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_BorcEkle = value
        End Sub

    End Class

End Namespace
