Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class Database

        Friend Shared Sub SplitMenu(ByVal form As FORM_REPORT, ByVal topLevel As Boolean)
            form.TopLevel = topLevel
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseAttributeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_AraGrup
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseInvoker

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_IadeAlinanStoklar
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEMNO = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label10
        End Function

    End Class

End Namespace
