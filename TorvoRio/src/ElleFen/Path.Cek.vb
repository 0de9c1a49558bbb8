Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PathEditorToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Ekle_VerilenSenet
        End Function

    End Class

    Friend NotInheritable Class PathInvokerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.Button_Vazgec
        End Function

    End Class

    Friend NotInheritable Class PathLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PathManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_Cekler
        End Function

    End Class

    Friend NotInheritable Class PathProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_CARI
        End Function

    End Class

End Namespace
