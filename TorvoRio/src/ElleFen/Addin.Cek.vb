Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AddinCollectionProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class AddinDesignerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class AddinManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.TümHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class AddinTreeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala_Cekler = value
        End Sub

    End Class

End Namespace
