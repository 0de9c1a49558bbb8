Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ClientFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Ekle_VerilenCek = value
        End Sub

    End Class

    Friend NotInheritable Class ClientManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SonBirYıldakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ClientProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_EnDusukTutar
        End Function

    End Class

    Friend NotInheritable Class ClientService

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Kefil_Yetkili
        End Function

    End Class

    Friend NotInheritable Class ClientStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class ClientTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridView
            Return form.DGV_CEKSENET
        End Function

    End Class

End Namespace
