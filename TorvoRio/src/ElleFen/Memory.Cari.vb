Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MemoryConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMKAYIT = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label9 = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_EKLE
        End Function

    End Class

End Namespace
