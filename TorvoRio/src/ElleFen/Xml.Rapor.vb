Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFile

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_12
        End Function

    End Class

    Friend NotInheritable Class XmlFileCollection

        Friend Shared Function SplitMenu(ByVal report As FastReport.Report, ByVal name As String) As FastReport.Base
            Return report.FindObject(name)
        End Function

    End Class

    Friend NotInheritable Class XmlFileContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As DataGridViewTextBoxColumn
            Return form.Column3
        End Function

    End Class

    Friend NotInheritable Class XmlFileConverterToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Button)
            form.Button_Kaydet = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileDictionaryProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DateTimePicker
            Return form.DT_TARIH1
        End Function

    End Class

    Friend NotInheritable Class XmlFileFactory

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As DateTimePicker
            Return form.DT_TARIH2
        End Function

    End Class

    Friend NotInheritable Class XmlFileInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

    Friend NotInheritable Class XmlFileList

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_12
        End Function

    End Class

    Friend NotInheritable Class XmlFileProviderProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DataGridView
            Return form.DGV_STOK
        End Function

    End Class

    Friend NotInheritable Class XmlFileScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_12
        End Function

    End Class

    Partial Friend NotInheritable Class XmlFileSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class XmlFileStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label13
        End Function

    End Class

End Namespace
