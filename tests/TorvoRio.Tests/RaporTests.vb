Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports TorvoRio

''' <summary>
''' Reports: the list layouts that the design window saves and the lists read back, what the print class
''' hands the report, and the balance lists' column totals.
''' </summary>
Public Class RaporTests

    <Fact>
    Public Sub TheDesignWindowsLayoutIsWhatTheListReadsBackAndAResetForgetsIt()
        TestDatabase.UseTestDatabase()
        Dim design As New DataGridView
        design.Columns.Add("KOLON", "")
        design.Columns.Add("BASLIK", "")
        design.Rows.Add("C_TARIH", "Tarih")
        design.Rows.Add("C_ACIKLAMA", "Açıklama")

        ElleFen.SelectionLoader.doz.RAPOR_CARI_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(design, False)
        Dim stored As String() = ElleFen.ConditionScope.idCount.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("F3")) & "=" & CStr(r("F4")) & "@" & CStr(r("F5"))).ToArray()
        Assert.Equal({"C_TARIH=Tarih@1", "C_ACIKLAMA=Açıklama@2"}, stored)

        ElleFen.SelectionLoader.doz.RAPOR_CARI_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(design, True)
        Assert.Equal(0, ElleFen.ConditionScope.idCount.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub AListKeepsItsColumnsCaptionsAndWidthsAsShown()
        TestDatabase.UseTestDatabase()
        Dim shown As New DataGridView
        shown.Columns.Add("C_KODU", "Kodu")
        shown.Columns.Add("C_ADI", "Adı")
        shown.Columns("C_ADI").Width = 140
        ElleFen.SelectionLoader.doz.RAPOR_STOK_ENVANTER_LISTESI_DIZAYN_GUNCELLE(shown)

        Dim opened As New DataGridView
        opened.Columns.Add("C_KODU", "")
        opened.Columns.Add("C_ADI", "")
        ElleFen.ConditionScope.SplitMenu(opened, ElleFen.ConditionScope.uriCollection)
        Assert.Equal({"Kodu", "Adı"}, opened.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).ToArray())
        Assert.Equal(140, opened.Columns("C_ADI").Width)
    End Sub

    <Fact>
    Public Sub ThePrintHandsTheReportItsDataParametersAndPrinterAndAReceiptOnlyItsParameters()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, "<?xml version=""1.0""?><Report><Dictionary><Parameter Name=""SAYI""/><Parameter Name=""TOPLAM""/>" &
                                   "<Parameter Name=""BASLIK""/></Dictionary><ReportPage Name=""Page1""/></Report>")
        Dim list As New DataSet
        list.Tables.Add().Columns.Add("KODU")
        list.Tables(0).Rows.Add("B1")
        Dim print As Class_Yazdır = ElleFen.SelectionLoader.doq
        Dim report As Func(Of FastReport.Report) = Function() CType(GetType(Class_Yazdır).GetField("Report", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(print), FastReport.Report)

        print.SplitMenu(list, "Liste", file, New List(Of String) From {"1", "150,00"}, "Bakiyeler", "Yazici", 2, Nothing, Nothing, Nothing, False, Nothing, New List(Of String) From {"Banka"})
        Assert.Same(list.Tables(0), report().GetDataSource("Liste"))
        Assert.Equal({"1", "150,00", "Banka"}, {"SAYI", "TOPLAM", "BASLIK"}.Select(Function(p) CStr(report().GetParameterValue(p))).ToArray())
        Assert.Equal("Yazici", report().PrintSettings.Printer)
        Assert.Equal(2, report().PrintSettings.Copies)

        print.SplitMenu(Nothing, Nothing, file, New List(Of String) From {"7"}, "", "", 1, Nothing, Nothing, Nothing, False, Nothing, Nothing)
        Assert.Null(report().GetDataSource("Liste"))
        Assert.Equal("7", report().GetParameterValue("SAYI"))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub TheEndOfDaySearchOpensWithTheSectionsChosenLastTime()
        Dim chosen As Boolean
        Using search As New RAPOR_GUNSONU_ARA
            search.Show()
            chosen = Not search.CheckBox_KasaToplamlari.Checked
            search.CheckBox_KasaToplamlari.Checked = chosen
            search.Close()
        End Using
        Using search As New RAPOR_GUNSONU_ARA
            search.Show()
            Assert.Equal(chosen, search.CheckBox_KasaToplamlari.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ABalanceTotalAddsOnlyTheRowsItsFilterTakesAndIsZeroWithoutThem()
        Dim balances As New DataSet
        balances.Tables.Add().Columns.Add("C_BAKIYE", GetType(Decimal))
        For Each amount As Decimal In {300D, -200D, 50.5D, 0D}
            balances.Tables(0).Rows.Add(amount)
        Next
        Assert.Equal(350.5D, CDec(KOLON_TOPLAMI(balances, "C_BAKIYE", "C_BAKIYE > 0")))
        Assert.Equal(-200D, CDec(KOLON_TOPLAMI(balances, "C_BAKIYE", "C_BAKIYE < 0")))
        Assert.Equal("0", KOLON_TOPLAMI(balances, "C_BAKIYE", "C_BAKIYE > 1000"))
    End Sub

    <Fact>
    Public Sub ABalanceTotalIsShownWithItsSignAndDecimals()
        Dim balances As New DataSet
        balances.Tables.Add().Columns.Add("C_BAKIYE", GetType(Decimal))
        balances.Tables(0).Rows.Add(-200D)
        balances.Tables(0).Rows.Add(50.5D)
        Assert.Equal("-149,5", New Class1().FORMATLA(KOLON_TOPLAMI(balances, "C_BAKIYE", ""), Class1.FORMATLAMATIPI.NumericVirgulsuz))
    End Sub

    <Fact>
    Public Sub TheInvoiceTileShowsWhatTheOpenSalesInvoicesAreOwed()
        TestDatabase.UseTestDatabase()
        TestDatabase.Query("INSERT INTO FATURA (FATURA_NO, FATURA_TURU, FATURA_DURUMU, GENEL_TOPLAM_TUTAR) VALUES (@p0, 'SATIS', 'ACIK', 150)", TestDatabase.NewKey("F"))
        Dim owed As Object = TestDatabase.Query("SELECT SUM(GENEL_TOPLAM_TUTAR) FROM FATURA WHERE FATURA_TURU CONTAINING 'SATIS' AND FATURA_DURUMU <> 'KAPALI'").Rows(0)(0)
        Call New Class_AnaMenuBilgi().FATURADURUMU_KONTROL_YUKLE()
        Dim tile As DataGridView = Global.My.MyProject.Forms.ANA.DGV_FATURADURUM
        Assert.Equal({"TOPLAM BORÇ:", FaturaBakiyesiFormatliStringd(owed, GENELPARABIRIMI, "", False, 2)}, {CStr(tile.Rows(0).Cells(0).Value), CStr(tile.Rows(0).Cells(1).Value)})
    End Sub

End Class
