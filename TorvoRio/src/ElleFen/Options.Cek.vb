Imports TorvoRio

Namespace ElleFen

    Partial Class OptionsListProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DataGridViewTextBoxColumn)
            form.C_TUTAR = value
        End Sub

    End Class

End Namespace
