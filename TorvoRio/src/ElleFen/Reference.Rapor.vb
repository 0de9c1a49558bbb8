Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ReferenceAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMTURU
        End Function

    End Class

    Partial Friend NotInheritable Class ReferenceContext

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_2
        End Function

    End Class

    Friend NotInheritable Class ReferenceDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Panel
            Return form.Panel3
        End Function

    End Class

    Friend NotInheritable Class ReferenceEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMCIKAN = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Panel)
            form.Panel7 = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceOptionsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As Label
            Return form.LBL_CIKISSAYISI
        End Function

    End Class

    Friend NotInheritable Class ReferenceProvider

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_6
        End Function

    End Class

    Friend NotInheritable Class ReferenceQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Friend NotInheritable Class ReferenceSiteToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Friend NotInheritable Class ReferenceTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Label
            Return form.LBL_BAKIYESIZCARISAYISI
        End Function

    End Class

    Friend NotInheritable Class ReferenceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.FATURA_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

End Namespace
