Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SolutionAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionFactoryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Button
            Return form.Button_MiktarDusur
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionHelperProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_ALINANSENET_TUTAR
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As CheckBox
            Return form.Check_TarihEkle
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As CheckBox)
            form.Check_TarihEkle = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_ALINANCEK
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionToken

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_3
        End Function

    End Class

End Namespace
