Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmulatorCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As CheckBox
            Return form.CheckBox2
        End Function

    End Class

    Friend NotInheritable Class EmulatorSerializerProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Button
            Return form.BTN_MENU
        End Function

    End Class

End Namespace
