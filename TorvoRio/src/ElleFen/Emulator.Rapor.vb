Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmulatorContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorDesignerProjectScope

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.RAPOR_CARI_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Friend NotInheritable Class EmulatorDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Tutar = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorEventArgsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_Iade
        End Function

    End Class

    Friend NotInheritable Class EmulatorFactory

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_1
        End Function

    End Class

    Friend NotInheritable Class EmulatorInvoker

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_4
        End Function

    End Class

    Friend NotInheritable Class EmulatorLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

    Friend NotInheritable Class EmulatorListConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_COMBO
            Return form.Combo_IslemTuru
        End Function

    End Class

    Friend NotInheritable Class EmulatorSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label9
        End Function

    End Class

    Friend NotInheritable Class EmulatorSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_Yazdir
        End Function

    End Class

    Friend NotInheritable Class EmulatorSetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class EmulatorToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Timer
            Return form.Timer1
        End Function

    End Class

    Friend NotInheritable Class EmulatorTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label16
        End Function

    End Class

End Namespace
