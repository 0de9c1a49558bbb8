Imports System.Linq
Imports System.Windows.Forms
Imports TorvoRio

''' <summary>
''' Cheques and notes: the list with its period, filters and detailed search, recording a cheque with
''' its bank, debtor and guarantor, collecting and endorsing one from the movement window,
''' and editing and deleting one.
''' </summary>
Public Class CekTests

    ''' <summary>A cheque or note recorded as the entry window's save records one. Gives its ID.</summary>
    Private Shared Function Cheque(ByVal kind As String, ByVal account As String, ByVal state As String, ByVal amount As String, ByVal day As Date, ByVal due As Date) As Long
        Dim sql As Class_SQL_CekSenet = ElleFen.SelectionLoader.doo
        sql.CEK_EKLE(Format(day, "dd.MM.yyyy HH:mm:ss"), "1", NewKey("N"), Format(due, "dd.MM.yyyy"), "", state, kind, CInt((due - day).TotalDays), "İzmir", amount, 0, "", account)
        Return sql.CEK_SENET_ID_AL
    End Function

    Private Shared Function Row(ByVal id As Long) As DataRow
        Return TestDatabase.Query("SELECT * FROM CEK_SENET WHERE CEK_SENET_ID = @p0", id).Rows(0)
    End Function

    Private Shared Function Listed(ByVal grid As DataGridView, ByVal value As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value & "") = value))
    End Function

    <Fact>
    Public Sub TheListShowsTheLastMonthAndThenEverything()
        TestDatabase.UseTestDatabase()
        Dim state As String = NewKey("D")
        Cheque("Alınan Çek", "Acme", state, "100", Now, Today.AddDays(30))
        Cheque("Alınan Çek", "Acme", state, "200", Now.AddDays(-45), Today.AddDays(30))
        Using window As New CEK_SENET_ANA
            window.Show()
            Assert.Equal(1, Listed(window.DGV_CEKSENET, state))
            window.TümHareketlerToolStripMenuItem.PerformClick()
            Assert.Equal(2, Listed(window.DGV_CEKSENET, state))
            ' With no row listed, the copy menu's button does nothing.
            window.DGV_CEKSENET.Rows.Clear()
            Handle(window, "CloneView")
        End Using
    End Sub

    <Fact>
    Public Sub AddingAnotherCancelsTheEntryOnYes()
        TestDatabase.UseTestDatabase()
        Using window As New CEK_SENET_ANA
            window.Show()
            DialogsShown(Sub() Handle(window, "AddPage"), window)
            ' The question whether to cancel the open entry is answered yes.
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick, Sub() Array.ForEach(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray(), Sub(f) f.DialogResult = DialogResult.Yes)
                timer.Start()
                window.MenuButton_FaturaEkle.PerformClick()
            End Using
            ' With no entry open, a further click asks nothing.
            Assert.Equal(0, DialogsShown(Sub() window.MenuButton_FaturaEkle.PerformClick(), window))
        End Using
    End Sub

    <Fact>
    Public Sub TheFiltersKeepTypeAccountDatesAndTheWholeLastDay()
        TestDatabase.UseTestDatabase()
        Dim account As String = NewKey("C")
        Dim recent As Long = Cheque("Alınan Çek", account, "PORTFÖYDE", "1.500,00", Today.AddHours(23), Today.AddDays(20))
        Cheque("Verilen Senet", account, "PORTFÖYDE", "250", Today, Today.AddDays(90))
        Dim old As Long = Cheque("Alınan Çek", account, "PORTFÖYDE", "75", Today.AddDays(-40), Today.AddDays(-10))
        Dim list As New Class_CekSenet_Listesi
        Dim rows As DataRowCollection = list.CEK_SENET_ARAGRID("", "", "", "Alınan Çek", account, ">=", CStr(Today.AddDays(-30)), False, Today).Tables(0).Rows
        Assert.Equal({recent.ToString()}, rows.Cast(Of DataRow)().Select(Function(r) CStr(r("C_ID"))).ToArray())
        Assert.Equal("1.500,00", CStr(rows(0)("C_TUTAR")))
        Assert.Equal(CInt(old), CInt(list.CEK_SENET_ARAGRID("", "", "", "", account, "<", CStr(Today.AddDays(-30)), False, Today).Tables(0).Rows(0)("C_ID")))
        Assert.Equal(2, list.CEK_SENET_ARAGRID("", "", "", "", account, "", "", True, Today.AddDays(30)).Tables(0).Rows.Count)
        ' The detailed search bounds the record date by whole days, the last one included.
        Dim cardId As Integer = NewId()
        TestDatabase.Query("UPDATE CEK_SENET SET CARI_ID = @p0 WHERE CARI_UNVANI = @p1", cardId, account)
        Dim found As DataTable = CEK_SENET_DETAYLI_ARA.FN_SENET_CEK_SORGULARI(TestDatabase.ConnectionString, Format(Today.AddDays(-1), "yyyy-MM-dd 00:00:00"), Format(Today, "yyyy-MM-dd 23:59:59"), Nothing, Nothing, Nothing, Nothing, CStr(cardId), Nothing).Tables(0)
        Assert.Equal(2, found.Rows.Count)
    End Sub

    <Fact>
    Public Sub AChequeIsRecordedWithItsBankDebtorAndGuarantor()
        TestDatabase.UseTestDatabase()
        Dim sql As Class_SQL_CekSenet = ElleFen.SelectionLoader.doo
        ' The session's user, firm and branch.
        ElleFen.SelectionLoader.dms = "71" : ElleFen.SelectionLoader.dml = "72" : ElleFen.SelectionLoader.idCount = "73"
        ' The operation number that the operation log hands out.
        ElleFen.SelectionLoader.nextİd = "74"
        Dim id As Long = Cheque("Alınan Çek", "Acme", "PORTFÖYDE", "1.234,50", Today, Today.AddDays(60))
        sql.CEK_SENET_EKBILGI_EKLE(id, 0, 3, "Ziraat", "Konak", "123", "TR01", 7, "Borçlu AŞ", "Ali", "555", "İzmir", 8, "Kefil Ltd", "Veli", "556", "Ankara")
        sql.CEK_SENET_ISLEM_HAREKET_EKLE(id, Format(Now, "dd.MM.yyyy"), "Alınan Çek", 0, "Acme", "1.234,50")
        ElleFen.SelectionLoader.dms = Nothing : ElleFen.SelectionLoader.dml = "" : ElleFen.SelectionLoader.idCount = Nothing
        Assert.Equal({"Acme", "1.234,50", "60"}, {CStr(Row(id)("CARI_UNVANI")), New Class1().SifreCoz(Row(id)("TUTAR")), CStr(Row(id)("VADE_GUN"))})
        Dim extra As DataRow = TestDatabase.Query("SELECT * FROM CEK_SENET_EKBILGI WHERE CEK_SENET_ID = @p0", id).Rows(0)
        ' The extra info is kept under the session's firm, as the cheque is.
        Assert.Equal({"Ziraat", "Borçlu AŞ", "Kefil Ltd", "72"}, {CStr(extra("BANKA_ADI")), CStr(extra("ASILBORCLU_UNVANI")), CStr(extra("KEFIL_UNVANI")), CStr(extra("FIRMA_ID") & "")})
        Dim moves As DataTable = TestDatabase.Query("SELECT * FROM CEK_SENET_ISLEM_HAREKET WHERE CEK_SENET_ID = @p0", id)
        Assert.Equal(1, moves.Rows.Count)
        ' The movement is kept under the same user, firm and branch as the cheque.
        For Each column As String In {"KULLANICI_ID", "FIRMA_ID", "SUBE_ID"}
            Assert.Equal(CStr(Row(id)(column) & ""), CStr(moves.Rows(0)(column) & ""))
        Next
    End Sub

    <Fact>
    Public Sub TheOperationReportKeepsToItsDatesWithOrWithoutOtherFilters()
        TestDatabase.UseTestDatabase()
        Dim state As String = NewKey("R")
        Dim inside As Long = Cheque("Alınan Çek", "Acme", state, "10", New Date(1994, 3, 5, 10, 0, 0), New Date(1994, 4, 5))
        Cheque("Alınan Çek", "Acme", state, "20", New Date(1994, 5, 5, 10, 0, 0), New Date(1994, 6, 5))
        Dim query As Class_Query = ElleFen.SelectionLoader.dpb
        Dim first As String = "01.03.1994 00:00:00", last As String = "31.03.1994 00:00:00"
        Assert.Equal({inside.ToString()}, ColumnValues(query.RAPOR_CEK_SENET_ISLEM_LISTESI_QUERY(first, last, "", "", state, "", "", "", "", ""), "CEK_SENET_ID"))
        Assert.Contains(inside.ToString(), ColumnValues(query.RAPOR_CEK_SENET_ISLEM_LISTESI_QUERY(first, last, "", "", "", "", "", "", "", ""), "CEK_SENET_ID"))
    End Sub

    <Fact>
    Public Sub OnlyAChequeWithMovementsCountsAsMoved()
        TestDatabase.UseTestDatabase()
        Dim moved As Integer = NewId(), fresh As Integer = NewId()
        TestDatabase.Query("INSERT INTO CEK_SENET_HAREKETLERI (CARI_CEK_SENET_ID) VALUES (@p0)", moved)
        Dim cheques As New Cls_CekSenet
        Assert.True(cheques.CEK_SENET_ISLEM_HAREKET_VARMI(moved))
        Assert.False(cheques.CEK_SENET_ISLEM_HAREKET_VARMI(fresh))
    End Sub

    ''' <summary>
    ''' Saves movement KIND of cheque ID in the movement window, the cash box, bank or account with
    ''' code CODE chosen; the company's own account is the one the window offers for endorsing.
    ''' </summary>
    Private Shared Sub Post(ByVal id As Long, ByVal kind As Cls_CekSenet.Cek_Senet_Hareket_Tipi, ByVal code As String)
        TestDatabase.Query("UPDATE OR INSERT INTO SIRKETLER (S_SIRKETKODU, S_CARIKOD) VALUES (@p0, @p1) MATCHING (S_SIRKETKODU)", Oturum.FIRMA_ID, code)
        ElleFen.SymbolService.bzb = kind
        ElleFen.SymbolService.bzd = id
        ' The operation number that the operation log hands out before a posting.
        ElleFen.SelectionLoader.nextİd = CStr(NewId())
        Dim window As CEK_SENET_HAREKET_EKLE = Global.My.MyProject.Forms.CEK_SENET_HAREKET_EKLE
        window.Show()
        For Each box As ComboBox In {window.Combo_Kasa1, window.Combo_Banka, window.Combo_Cari}
            box.SelectedValue = code
        Next
        DialogsShown(Sub() window.Button_Kaydet.PerformClick(), window)
        window.Dispose()
    End Sub

    Private Shared Function State(ByVal id As Long) As String
        Return CStr(Row(id)("DURUMU"))
    End Function

    <Fact>
    Public Sub AChequeIsCollectedIntoACashBox()
        TestDatabase.UseTestDatabase()
        Dim code As String = NewKey("K")
        TestDatabase.Query("INSERT INTO KASA (KASA_KOD, KASA_ADI, ID, KODU) VALUES (@p0, @p0, @p1, @p0)", code, NewId())
        Dim id As Long = Cheque("Alınan Çek", "Acme", "PORTFÖYDE", "1.500,00", Today, Today.AddDays(30))
        Post(id, Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Kasadan_Tahsilat, code)
        Assert.Equal(1500D, CDec(TestDatabase.Query("SELECT GIREN FROM KASA_HAREKET WHERE KASA_KODU = @p0", code).Rows(0)(0)))
        Assert.Equal("ÇEKİLDİ", State(id))
    End Sub

    <Fact>
    Public Sub AChequeIsEndorsedToTheAccount()
        TestDatabase.UseTestDatabase()
        Dim code As String = NewKey("E")
        Dim card As Integer = CInt(TestDatabase.Query("INSERT INTO CARI (KODU, UNVANI) VALUES (@p0, @p0) RETURNING ID", code).Rows(0)(0))
        Dim id As Long = Cheque("Alınan Çek", "Acme", "PORTFÖYDE", "75", Today, Today.AddDays(30))
        Post(id, Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Cariye_Ciro, code)
        Assert.Equal(75D, CDec(TestDatabase.Query("SELECT BORC_TUTAR FROM CARI_HAREKET WHERE CARI_ID = @p0", card).Rows(0)(0)))
        Assert.Equal("CİROLANDI", State(id))
    End Sub

    <Fact>
    Public Sub AChequeIsEditedAndDeleted()
        TestDatabase.UseTestDatabase()
        Dim sql As Class_SQL_CekSenet = ElleFen.SelectionLoader.doo
        Dim id As Long = Cheque("Alınan Çek", "Acme", "PORTFÖYDE", "100", Now, Today.AddDays(10))
        ' Typed texts are kept as typed, quotes included.
        sql.CEK_SENET_GUNCELLE(id, "CEK_SENET_ID", NUMARASI:="Y-1", ACIKLAMA:="Ali'nin çeki", TUTAR:="300", CARI_UNVANI:="O'Brien")
        Assert.Equal({"Y-1", "Ali'nin çeki", "300", "O'Brien", "PORTFÖYDE"}, {CStr(Row(id)("NUMARASI")), CStr(Row(id)("ACIKLAMA")), New Class1().SifreCoz(Row(id)("TUTAR")), CStr(Row(id)("CARI_UNVANI")), CStr(Row(id)("DURUMU"))})
        sql.CEK_SENET_SIL(id, "CEK_SENET_ID", True)
        Assert.Equal(0, TestDatabase.Query("SELECT * FROM CEK_SENET WHERE CEK_SENET_ID = @p0", id).Rows.Count)
    End Sub

End Class
