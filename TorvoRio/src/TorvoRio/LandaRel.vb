Namespace TorvoRio
''' <summary>
''' Prints and shows the reports of Class_Yazdır: print with the copy count, preview (or open the designer),
''' show the prepared report in FORM_REPORT, and let go of it when that window closes.
''' </summary>
Public Module LandaRel

    Public Sub YazdirDizayn(ByVal RAPOR As FastReport.Report, Optional ByVal ADET As Integer = 1)
        RAPOR.PrintSettings.Copies = ADET
        RAPOR.Print()
    End Sub

    Public Sub YazdirOnizleme(ByVal RAPOR As FastReport.Report, ByVal DIZAYN As Boolean)
        If DIZAYN Then
            RAPOR.Design()
        Else
            RAPOR.Prepare()
        End If
    End Sub

    Public Sub OnizlemeDizayn(ByVal RAPOR As FastReport.Report)
        RAPOR.Preview = My.Forms.FORM_REPORT.PreviewControl1
        RAPOR.ShowPrepared()
        My.Forms.FORM_REPORT.Show()
    End Sub

    Public Function Kapat(ByVal RAPOR As FastReport.Report) As Boolean
        RAPOR.Preview = Nothing
        Return True
    End Function

End Module

''' <summary>The program's own settings, kept per user in the registry (a setting not yet written reads as False).</summary>
Public Module Ayar_Oku_Yaz

    Public Function Oku(ByVal AYAR As String) As String
        Return GetSetting(Application.ProductName, "AYARLAR", AYAR, "False")
    End Function

End Module

''' <summary>The data layer's current select command, which the print class keeps when it is made.</summary>
Public Module Class_Veri_Katmani
    Public Select_Command As String = ""
End Module
End Namespace
