Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CommandFactoryProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DateTimePicker)
            form.DT_SAAT = value
        End Sub

    End Class

    Friend NotInheritable Class CommandInvoker

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_BankaIBANNo
        End Function

    End Class

    Friend NotInheritable Class CommandListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.İadeEtAlToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class CommandOptionsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabControl)
            form.TabControl1 = value
        End Sub

    End Class

    Friend NotInheritable Class CommandServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SonAltıAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class CommandStream

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_KesideYeri
        End Function

    End Class

End Namespace
