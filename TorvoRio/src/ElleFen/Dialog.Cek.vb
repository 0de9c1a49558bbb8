Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DialogAttribute

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_EvrakNo
        End Function

    End Class

    Friend NotInheritable Class DialogDictionaryProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabPage)
            form.TabPageBorclu = value
        End Sub

    End Class

    Friend NotInheritable Class DialogFactoryProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabPage
            Return form.TabPage_BankaBilgi
        End Function

    End Class

    Friend NotInheritable Class DialogInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.TümHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DialogInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator13
        End Function

    End Class

    Friend NotInheritable Class DialogLoaderProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class DialogSerializerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Borclu_Cari = value
        End Sub

    End Class

    Friend NotInheritable Class DialogSettings

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

End Namespace
