Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SolutionConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DataGridView)
            form.DGV_ISLEMLER = value
        End Sub

    End Class

    Partial Class SolutionQueueToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SonÜçAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Class SolutionStackProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabPage
            Return form.TabPage_Kefil
        End Function

    End Class

End Namespace
