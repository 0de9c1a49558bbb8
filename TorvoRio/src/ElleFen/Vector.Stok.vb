Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class VectorFactoryPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ADET = value
        End Sub

    End Class

    Friend NotInheritable Class VectorInfo

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_TEXT
            Return form.Text_Birim
        End Function

    End Class

    Friend NotInheritable Class VectorProvider

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_Uretici
        End Function

    End Class

    Friend NotInheritable Class VectorResolverPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

End Namespace
