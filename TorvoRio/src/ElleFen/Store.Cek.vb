Imports TorvoRio

Namespace ElleFen

    Partial Class StoreCollectionProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabPage
            Return form.TabPage_Bilgileri
        End Function

    End Class

    Partial Class StoreContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Partial Class StoreDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_BankadanIslemYap = value
        End Sub

    End Class

    Partial Class StoreInvokerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Partial Class StoreProviderProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Aciklama = value
        End Sub

    End Class

    Partial Class StoreSettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Label
            Return form.LBL_ALINANSENET
        End Function

    End Class

    Partial Class StoreSite

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Borclu_Telefon
        End Function

    End Class

    Friend NotInheritable Class StoreTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.Button_IslemYap
        End Function

    End Class

    Friend NotInheritable Class StoreTokenProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DateTimePicker)
            form.DT_VADE = value
        End Sub

    End Class

End Namespace
