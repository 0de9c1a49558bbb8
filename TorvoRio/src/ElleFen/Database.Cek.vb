Imports TorvoRio

Namespace ElleFen

    Partial Class DatabaseAttribute

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Borclu_Adres
        End Function

    End Class

    Partial Class DatabaseInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEM_TURU = value
        End Sub

    End Class

    Partial Class DatabaseLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_TUTAR = value
        End Sub

    End Class

    Partial Class DatabaseOptionsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label6 = value
        End Sub

    End Class

End Namespace
