Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ActionContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label8 = value
        End Sub

    End Class

    Friend NotInheritable Class ActionHelper

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_2
        End Function

    End Class

    Friend NotInheritable Class ActionInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal box As CheckBox, ByVal value As Appearance)
            box.Appearance = value
        End Sub

    End Class

    Friend NotInheritable Class ActionList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_12
        End Function

    End Class

    Friend NotInheritable Class ActionResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class ActionSerializerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As Label
            Return form.LBL_TOPLAMCIKISTUTARI
        End Function

    End Class

    Friend NotInheritable Class ActionSetConditionTable

        Friend Shared Sub SplitMenu(ByVal control As ScrollableControl, ByVal value As Size)
            control.AutoScrollMinSize = value
        End Sub

    End Class

    Friend NotInheritable Class ActionSetProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Friend NotInheritable Class ActionSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Button
            Return form.Button_Ara
        End Function

    End Class

    Friend NotInheritable Class ActionSiteProjectScope

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_KAYIT_ACMA
        End Function

    End Class

    Friend NotInheritable Class ActionTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DataGridView
            Return form.DGV_KASA
        End Function

    End Class

End Namespace
