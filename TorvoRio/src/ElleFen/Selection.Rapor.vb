Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SelectionContext

        Friend Shared Function SplitMenu() As Color
            Return Color.Red
        End Function

    End Class

    Friend NotInheritable Class SelectionEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_8
        End Function

    End Class

    Friend NotInheritable Class SelectionFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMTURU
        End Function

    End Class

    Friend NotInheritable Class SelectionScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMGIREN = value
        End Sub

    End Class

    Friend NotInheritable Class SelectionServiceProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_VERILENSENET
        End Function

    End Class

    Friend NotInheritable Class SelectionTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label18
        End Function

    End Class

End Namespace
