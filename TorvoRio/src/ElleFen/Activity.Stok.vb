Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivityContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As RadioButton
            Return form.RadioButton3
        End Function

    End Class

    Friend NotInheritable Class ActivityEventArgs

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.TEXT_KALANMIKTAR
        End Function

    End Class

    Friend NotInheritable Class ActivityFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class ActivityInfo

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As RadioButton
            Return form.Option_Pasif
        End Function

    End Class

    Friend NotInheritable Class ActivityOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Label)
            form.LBL_ISLEMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As TabPage
            Return form.TabPage3
        End Function

    End Class

End Namespace
