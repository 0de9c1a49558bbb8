Imports TorvoRio

Namespace ElleFen

    Partial Class QueueFactory

        Friend Shared Sub ClearContext(ByVal control As Object, ByVal value As HorizontalAlignment)
            control.TextAlign = value
        End Sub

    End Class

    Partial Class QueueFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Partial Class QueueInvokerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_BankaHesapNo = value
        End Sub

    End Class

    Partial Class QueueScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DateTimePicker
            Return form.DT_VADE
        End Function

    End Class

    Partial Class QueueService

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Partial Class QueueSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator3 = value
        End Sub

    End Class

End Namespace
