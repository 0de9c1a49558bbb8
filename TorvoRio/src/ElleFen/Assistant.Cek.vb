Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssistantCollection

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Friend NotInheritable Class AssistantInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_DURUM = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantManagerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Borclu_Telefon = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantProviderProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DataGridViewTextBoxColumn
            Return form.C_TUTAR
        End Function

    End Class

    Friend NotInheritable Class AssistantResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.BugünküHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantTreeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label19 = value
        End Sub

    End Class

End Namespace
