Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolbarCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label6
        End Function

    End Class

    Friend NotInheritable Class ToolbarEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class ToolbarFactoryProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_LISTELENENKAYITSAYISI
        End Function

    End Class

    Friend NotInheritable Class ToolbarProvider

        Friend Shared Function SplitMenu(ByVal year As Integer, ByVal month As Integer, ByVal day As Integer) As Date
            Return DateSerial(year, month, day)
        End Function

    End Class

    Friend NotInheritable Class ToolbarServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMBORC = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_KaydiAc
        End Function

    End Class

End Namespace
