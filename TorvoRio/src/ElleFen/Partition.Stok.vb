Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PartitionConverterPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabControl)
            form.TabControl1 = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionDictionary

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As RadioButton
            Return form.Option_2SatisFiyati
        End Function

    End Class

    Friend NotInheritable Class PartitionLoader

        Friend Shared Function SplitMenu(ByVal form As BARKOD_YAZDIR) As DCF_TEXT
            Return form.TEXT_SATISFIYATI2
        End Function

    End Class

    Friend NotInheritable Class PartitionQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class PartitionResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal value As Object) As Boolean
            Return CBool(value)
        End Function

    End Class

    Friend NotInheritable Class PartitionSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

End Namespace
