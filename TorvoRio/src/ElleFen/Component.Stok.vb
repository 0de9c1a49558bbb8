Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabPage)
            form.TabPage6 = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentProvider

        Friend Shared Sub SplitMenu(ByVal value As String)
            Debug.Print(value)
        End Sub

    End Class

    Friend NotInheritable Class ComponentTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DCF_TEXT
            Return form.TEXT_TUTAR
        End Function

    End Class

End Namespace
