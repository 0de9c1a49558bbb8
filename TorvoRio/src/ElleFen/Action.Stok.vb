Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActionConverterPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class ActionDesignerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_GOSTER = value
        End Sub

    End Class

    Friend NotInheritable Class ActionInfoPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Label
            Return form.LBL_LISTEADET
        End Function

    End Class

    Friend NotInheritable Class ActionInvokerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ElleFen.ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Friend NotInheritable Class ActionOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Button
            Return form.Button_Vazgec
        End Function

    End Class

    Friend NotInheritable Class ActionQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.Button_IslemYap
        End Function

    End Class

    Friend NotInheritable Class ActionSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Friend NotInheritable Class ActionTypePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewButtonColumn)
            form.DataGridViewButtonColumn1 = value
        End Sub

    End Class

End Namespace
