Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MemoryContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_VERILENCEK
        End Function

    End Class

    Friend NotInheritable Class MemoryDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryEventArgs

        Friend Shared Sub SplitMenu(ByVal settings As FastReport.PrintSettings, ByVal showDialog As Boolean)
            settings.ShowDialog = showDialog
        End Sub

    End Class

    Friend NotInheritable Class MemoryHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryInfoProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_AraGrup = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryOptionsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_StokAdi
        End Function

    End Class

    Friend NotInheritable Class MemoryQueueProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As Label
            Return form.LBL_VERILENCEK_TUTAR
        End Function

    End Class

    Friend NotInheritable Class MemorySetProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

    Friend NotInheritable Class MemoryStack

        Friend Shared Sub SplitMenu(ByVal report As FastReport.Report)
            report.ShowPrepared()
        End Sub

    End Class

    Friend NotInheritable Class MemoryStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_GonderilenHavaleler
        End Function

    End Class

    Friend NotInheritable Class MemoryTreeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.LBL_ALACAKSAYISI = value
        End Sub

    End Class

End Namespace
