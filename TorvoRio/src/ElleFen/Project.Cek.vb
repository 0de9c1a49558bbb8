Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProjectContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DataGridViewTextBoxColumn
            Return form.C_TURU
        End Function

    End Class

    Partial Class ProjectSettingsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label20 = value
        End Sub

    End Class

    Partial Class ProjectTableProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label11
        End Function

    End Class

End Namespace
