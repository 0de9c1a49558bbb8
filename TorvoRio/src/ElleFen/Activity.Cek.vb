Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Activity

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Friend NotInheritable Class ActivityHelperProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label22 = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityLoaderProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label5 = value
        End Sub

    End Class

End Namespace
