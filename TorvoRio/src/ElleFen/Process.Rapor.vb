Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProcessAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_11
        End Function

    End Class

    Friend NotInheritable Class ProcessCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label9 = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessEventArgsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_Grup
        End Function

    End Class

    Friend NotInheritable Class ProcessInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Friend NotInheritable Class ProcessListProjectScope

        Friend Shared Function SplitMenu() As Cls_Fatura
            Return New Cls_Fatura()
        End Function

    End Class

    Friend NotInheritable Class ProcessResolver

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_9
        End Function

    End Class

    Friend NotInheritable Class ProcessStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_SatisFaturalari
        End Function

    End Class

    Friend NotInheritable Class ProcessTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ACIKLAMA = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessTokenToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Button)
            form.Button_MiktarArttir = value
        End Sub

    End Class

End Namespace
