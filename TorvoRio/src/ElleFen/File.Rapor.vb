Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class File

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_12
        End Function

    End Class

    Friend NotInheritable Class FileConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label22
        End Function

    End Class

    Friend NotInheritable Class FileInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Timer)
            form.Timer1 = value
        End Sub

    End Class

    Friend NotInheritable Class FileStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.LBL_BORCSAYISI
        End Function

    End Class

End Namespace
