Namespace TorvoRio
Partial Public Class Class_Yazdır

    ''' <summary>
    ''' Prints a list: loads the report file, hands it the first table of DS under VERI_ADI and the values of
    ''' PARAMETRELER (then EKLER) to its parameters in their order, sets printer and copies, then shows it
    ''' first when ONIZLEME is set, or prints it. A receipt passes no DS: its report takes parameters only.
    ''' The three Nothing slots the callers pass are not used.
    ''' </summary>
    Friend Sub SplitMenu(ByVal DS As DataSet, ByVal VERI_ADI As String, ByVal RAPOR_DOSYASI As String, ByVal PARAMETRELER As List(Of String),
                         ByVal RAPOR_ADI As String, ByVal YAZICI As String, ByVal KOPYA As Integer, ByVal EK1 As Object, ByVal EK2 As Object,
                         ByVal EK3 As Object, ByVal ONIZLEME As Boolean, ByVal BASLIK As String, ByVal EKLER As List(Of String))
        Report = New FastReport.Report With {.Name = RAPOR_ADI}
        Report.Load(RAPOR_DOSYASI)
        If DS IsNot Nothing Then Report.RegisterData(DS.Tables(0), VERI_ADI)
        Dim DEGERLER As New List(Of String)
        If PARAMETRELER IsNot Nothing Then DEGERLER.AddRange(PARAMETRELER)
        If EKLER IsNot Nothing Then DEGERLER.AddRange(EKLER)
        For SIRA As Integer = 0 To Math.Min(DEGERLER.Count, Report.Parameters.Count) - 1
            Report.SetParameterValue(Report.Parameters(SIRA).Name, DEGERLER(SIRA))
        Next
        Report.PrintSettings.Printer = YAZICI
        If ONIZLEME Then
            Onizle()
        Else
            LandaRel.YazdirDizayn(Report, KOPYA)
        End If
    End Sub

End Class
End Namespace
