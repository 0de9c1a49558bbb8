Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As CheckBox
            Return form.Check_TarihEkle
        End Function

    End Class

    Friend NotInheritable Class ComponentDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_5
        End Function

    End Class

    Friend NotInheritable Class ComponentEditor

        Friend Shared Function SplitMenu(ByVal value As Integer) As String
            Return value.ToString()
        End Function

    End Class

    Friend NotInheritable Class ComponentEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_10
        End Function

    End Class

    Friend NotInheritable Class ComponentHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.LBL_TOPLAMCIKAN
        End Function

    End Class

    Friend NotInheritable Class ComponentList

        Friend Shared Sub SplitMenu(ByVal list As ArrayList, ByVal item As Object)
            list.Add(item)
        End Sub

    End Class

    Friend NotInheritable Class ComponentLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label6 = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentSerializer

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_5
        End Function

    End Class

    Friend NotInheritable Class ComponentServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Tutar = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As CheckBox)
            form.Check_TarihEkle = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentTree

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_8
        End Function

    End Class

End Namespace
