Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConfigCollection

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_8
        End Function

    End Class

    Friend NotInheritable Class ConfigEditor

        Friend Shared Sub SplitMenu(ByVal report As FastReport.Report, ByVal fileName As String)
            report.Load(fileName)
        End Sub

    End Class

    Friend NotInheritable Class ConfigEditorProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_COMBO
            Return form.Combo_Filtre
        End Function

    End Class

    Friend NotInheritable Class ConfigHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label15 = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigManager

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_7
        End Function

    End Class

    Friend NotInheritable Class ConfigSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.Button_BankaSec
        End Function

    End Class

    Friend NotInheritable Class ConfigService

        Friend Shared Sub SplitMenu(ByVal balloon As BalonBilgi, ByVal value As String)
            balloon.BALON_DEGER = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_10
        End Function

    End Class

    Friend NotInheritable Class ConfigType

        Friend Shared Sub SplitMenu(ByVal settings As FastReport.PrintSettings, ByVal copies As Integer)
            settings.Copies = copies
        End Sub

    End Class

End Namespace
