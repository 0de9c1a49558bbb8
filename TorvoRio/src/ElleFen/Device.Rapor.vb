Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeviceAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.LBL_CariBakiye = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeviceConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label20 = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceDictionaryProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_SATISTUTARI
        End Function

    End Class

    Friend NotInheritable Class DeviceEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_KasaSec
        End Function

    End Class

    Friend NotInheritable Class DeviceHelper

        Friend Shared Sub SplitMenu(ByVal connection As FastReport.Data.DataConnectionBase, ByVal connectionString As String)
            connection.ConnectionString = connectionString
        End Sub

    End Class

    Friend NotInheritable Class DeviceManager

        Friend Shared Function SplitMenu(ByVal value As Object) As Decimal
            Return CDec(value)
        End Function

    End Class

    Friend NotInheritable Class DeviceProvider

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_5
        End Function

    End Class

    Friend NotInheritable Class DeviceServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.LBL_TOPLAMALACAK
        End Function

    End Class

    Friend NotInheritable Class DeviceStack

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_1
        End Function

    End Class

    Friend NotInheritable Class DeviceTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_BankaSec
        End Function

    End Class

    Friend NotInheritable Class DeviceTreeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_AltGrup
        End Function

    End Class

    Friend NotInheritable Class DeviceTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

End Namespace
