Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PartitionDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_BankaGirisleri
        End Function

    End Class

    Friend NotInheritable Class PartitionEditor

        Friend Shared Function SplitMenu(ByVal dictionary As FastReport.Data.Dictionary) As FastReport.Data.ConnectionCollection
            Return dictionary.Connections
        End Function

    End Class

    Friend NotInheritable Class PartitionFactoryProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Grup = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionLayout

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_11
        End Function

    End Class

    Friend NotInheritable Class PartitionList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As DateTimePicker
            Return form.DT_TARIH1
        End Function

    End Class

    Friend NotInheritable Class PartitionListProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_IADEALINANTUTAR
        End Function

    End Class

    Friend NotInheritable Class PartitionSettingsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label22 = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionStreamProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_FATURA_HAREKETLER) As DataGridView
            Return form.DGV_FATURA
        End Function

    End Class

    Friend NotInheritable Class PartitionToken

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_8
        End Function

    End Class

End Namespace
