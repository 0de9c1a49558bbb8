Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EditorDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_7
        End Function

    End Class

    Friend NotInheritable Class EditorEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label21
        End Function

    End Class

    Friend NotInheritable Class EditorSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label23
        End Function

    End Class

    Friend NotInheritable Class EditorTokenProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_GIRENMIKTAR
        End Function

    End Class

End Namespace
