Imports TorvoRio

Namespace ElleFen
    Partial Module SelectionLoader

        ''' <summary>
        ''' The formula set of a receipt: the account owes (debit side) or is owed (credit side).
        ''' </summary>
        Public Enum MakbuzKod
            CARI_BORC_VERIYORUM_FORMUL
            CARI_ALACAK_VERIYORUM_FORMUL
        End Enum

        ''' <summary>
        ''' The receipt's design, one per kind of account movement.
        ''' </summary>
        Public Enum MakbuzKodTip
            BORC_EKLE
            ALACAK_EKLE
            KASADAN_NAKIT_ODEME
            KASAYA_NAKIT_TAHSILAT
        End Enum

        ''' <summary>
        ''' Prints a receipt: the design of TIP (Raporlar\Makbuz\&lt;TIP&gt;.frx) gets the receipt's data sets
        ''' (each fragment one data set in XML) as Veri1, Veri2 …, and the totals as its parameters in order;
        ''' then it is shown first when ONIZLEME is set, or printed on YAZICI with KOPYA copies.
        ''' </summary>
        Public Sub _RaporKodSelect(ByVal DS As DataSet, ByVal VERI_ADI As String, ByVal BICIM As DataSet, ByVal VERILER As List(Of String),
                                   ByVal MAKBUZ_KODU As Integer, ByVal FORMULLER As List(Of String), ByVal YAZICI As String, ByVal KOPYA As Long,
                                   ByVal EK1 As String, ByVal EK2 As String, ByVal EK3 As String, ByVal ONIZLEME As Boolean, ByVal MODUL As Integer,
                                   ByVal TIP As MakbuzKodTip)
            Dim RAPOR As New FastReport.Report
            RAPOR.Load(IO.Path.Combine(Application.StartupPath, "Raporlar", "Makbuz", TIP.ToString() & ".frx"))
            For SIRA As Integer = 0 To VERILER.Count - 1
                Dim VERI As New DataSet
                VERI.ReadXml(New IO.StringReader(VERILER(SIRA)))
                If VERI.Tables.Count > 0 Then RAPOR.RegisterData(VERI.Tables(0), "Veri" & (SIRA + 1))
            Next
            For SIRA As Integer = 0 To Math.Min(FORMULLER.Count, RAPOR.Parameters.Count) - 1
                RAPOR.SetParameterValue(RAPOR.Parameters(SIRA).Name, FORMULLER(SIRA))
            Next
            RAPOR.PrintSettings.Printer = YAZICI
            If ONIZLEME Then
                LandaRel.YazdirOnizleme(RAPOR, False)
                LandaRel.OnizlemeDizayn(RAPOR)
            Else
                LandaRel.YazdirDizayn(RAPOR, CInt(KOPYA))
            End If
        End Sub

    End Module
End Namespace
