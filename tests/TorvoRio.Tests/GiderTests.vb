Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Expenses: the movement list with its period and sort, the detailed search's amount range, the
''' definitions that the expense window saves, the payment window's amount check, and the deletion
''' of a payment from the list.
''' </summary>
Public Class GiderTests

    ''' <summary>A payment on the given day (yyyy-MM-dd), as GIDER_HAREKET lists it. Gives its ID.</summary>
    Private Shared Function Payment(ByVal day As String, ByVal name As String, ByVal amount As Decimal) As Integer
        Return CInt(TestDatabase.Query("INSERT INTO GIDERODEMELER (TARIH, ISLEMNO, TUTAR, ACIKLAMA, GIDER_ADI, KAYIT_TARIHI) VALUES (@p0, @p1, @p2, @p1, @p1, @p0) RETURNING ID", day, name, amount).Rows(0)(0))
    End Function

    <Fact>
    Public Sub TheListShowsThePeriodsPaymentsInTheChosenOrder()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("L")
        Payment("1991-03-05", key & "a", 10D)
        Payment("1991-03-20", key & "b", 30D)
        Payment("1991-04-02", key & "c", 20D)
        Dim query As TorvoRio.Class_Query = ElleFen.SelectionLoader.dpb

        query.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = TorvoRio.Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
        Assert.Equal({key & "b", key & "a"}, ColumnValues(query.GIDER_HAREKETLER_LISTESI_QUERY("1991-03-01", "1991-03-31", "", "", key, "", ""), "GIDER_ADI"))
        query.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = TorvoRio.Class_Query.GIDER_HAREKETLER_SIRALAMA.ALFABETIK_A_Z
        Assert.Equal({key & "a", key & "b", key & "c"}, ColumnValues(query.GIDER_HAREKETLER_LISTESI_QUERY("1991-03-01", "1991-04-30", "", "", key, "", ""), "GIDER_ADI"))
    End Sub

    <Fact>
    Public Sub TheDetailedSearchKeepsToTheAmountRange()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("D")
        Payment("1992-05-05", key & "a", 5D)
        Payment("1992-05-06", key & "b", 50D)
        Payment("1992-05-07", key & "c", 500D)
        Dim query As TorvoRio.Class_Query = ElleFen.SelectionLoader.dpb
        query.GIDER___GIDER_HAREKET_SECILEN_SIRALAMA = TorvoRio.Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR

        Assert.Equal({key & "b"}, ColumnValues(query.GIDER_HAREKETLER_DETAYLI_QUERY("", "", "", key, "", "", "", "10", "100"), "GIDER_ADI"))
        Assert.Equal({key & "a", key & "b"}, ColumnValues(query.GIDER_HAREKETLER_DETAYLI_QUERY("", "", "", key, "", "", "", "0", "100"), "GIDER_ADI"))
    End Sub

    <Fact>
    Public Sub TheExpenseWindowAddsADefinitionAndAnEditKeepsWhatIsLeftEmpty()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("T")
        Using window As New TorvoRio.GIDER_GOSTER
            window.Text_Kodu.Text = key
            window.Text_GiderAdi.Text = "Kira"
            window.Text_Tutar.Text = "1250,75"
            Handle(window, "Button_Kaydet_Click")
        End Using
        Dim saved As DataTable = TestDatabase.Query("SELECT ID, GIDER_ADI, GIDER_TUTAR FROM GIDERLISTESI WHERE GIDER_KODU = @p0", key)
        Assert.Equal("Kira", saved.Rows(0)("GIDER_ADI"))
        Assert.Equal(1250.75D, saved.Rows(0)("GIDER_TUTAR"))

        ElleFen.PartitionType.nextVersion = CLng(saved.Rows(0)("ID"))
        Using window As New TorvoRio.GIDER_GOSTER
            window.wl = key
            window.Text_Tutar.Text = "900"
            Handle(window, "Button_Kaydet_Click")
        End Using
        ElleFen.PartitionType.nextVersion = 0
        saved = TestDatabase.Query("SELECT GIDER_KODU, GIDER_ADI, GIDER_TUTAR FROM GIDERLISTESI WHERE ID = @p0", saved.Rows(0)("ID"))
        Assert.Equal({key, "Kira"}, {saved.Rows(0)("GIDER_KODU"), saved.Rows(0)("GIDER_ADI")})
        Assert.Equal(900D, saved.Rows(0)("GIDER_TUTAR"))
    End Sub

    <Fact>
    Public Sub APaymentOfANegativeAmountIsRefused()
        Using window As New TorvoRio.GIDERLER_HAREKET_EKLE
            window.Text_Tutar.Text = "-5"
            Assert.Equal(1, DialogsShown(Sub() Handle(window, "Button_Kaydet_Click"), window))
        End Using
    End Sub

    ''' <summary>
    ''' The payment window works out the due date from the expense's plan; the save then goes on to the
    ''' operation log, which stops at its hidden query (README). An expense without a plan is told.
    ''' </summary>
    <Fact>
    Public Sub APaymentsDueDateFollowsTheExpensesPlan()
        TestDatabase.UseTestDatabase()
        ElleFen.PartitionType.cap = 0
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            ' A plan on day 15 every two months, and a monthly one on the 20th, here in December; then an
            ' expense without a plan.
            For Each c In {(15, 2, New Date(2024, 3, 10), New Date(2024, 5, 10)), (20, 1, New Date(2024, 12, 10), New Date(2024, 12, 20))}
                Dim plan As Integer = NewId()
                TestDatabase.Query("INSERT INTO ODEME_PLANI_TANIMLAMA (ID, ODEME_GUNU, ODEME_AY) VALUES (@p0, @p1, @p2)", plan, c.Item1, c.Item2)
                Using window As New TorvoRio.GIDERLER_HAREKET_EKLE
                    DialogsShown(Sub() window.Show(), window)
                    window.Combo_Gider.DataSource = TestDatabase.Query("SELECT ID FROM ODEME_PLANI_TANIMLAMA WHERE ID = @p0", plan)
                    window.Combo_Gider.ValueMember = "ID"
                    window.DT_TARIH.Value = c.Item3
                    DialogsShown(Sub() Record.Exception(Sub() Handle(window, "Button_Kaydet_Click")), window)
                    Assert.Equal(c.Item4, window.GetType().GetField("VADE_TARIHI", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(window))
                End Using
            Next
            Using window As New TorvoRio.GIDERLER_HAREKET_EKLE
                DialogsShown(Sub() window.Show(), window)
                window.Combo_Gider.DataSource = New Integer() {NewId()}
                Assert.Equal(1, DialogsShown(Sub() Handle(window, "Button_Kaydet_Click"), window))
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub APaymentWithADecimalCommaIsStoredAtItsAmount()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("P")
        ElleFen.SelectionLoader.dop.GIDER_HAREKET_EKLE("1995-02-03", key, "Ödeme", "1.250,75", key, 0, key, key)
        Assert.Equal(1250.75D, TestDatabase.Query("SELECT TUTAR FROM GIDERODEMELER WHERE ISLEMNO = @p0", key).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AnAlertUpdateWithoutDayOrMonthKeepsTheStoredOnes()
        TestDatabase.UseTestDatabase()
        Dim expense As Integer = NewId()
        TestDatabase.Query("INSERT INTO ODEME_UYARILAR (GIDER_ID, UYARI_AY, UYARI_GUN, UYARI_SAAT) VALUES (@p0, 3, 15, '08:00')", expense)
        ElleFen.SelectionLoader.dop.GIDER_UYARI_GUNCELLE(expense, "GIDER_ID", "09:30")
        Dim alert As DataRow = TestDatabase.Query("SELECT UYARI_AY, UYARI_GUN, UYARI_SAAT FROM ODEME_UYARILAR WHERE GIDER_ID = @p0", expense).Rows(0)
        Assert.Equal({"3", "15", "09:30"}, {CStr(alert(0)), CStr(alert(1)), CStr(alert(2))})
    End Sub

    ''' <summary>
    ''' A payment that the list shows from the archive is deleted only when it was cancelled.
    ''' </summary>
    <Fact>
    Public Sub OnlyACancelledArchivedPaymentIsDeleted()
        TestDatabase.UseTestDatabase()
        Dim cancelled As Integer = Payment("1993-01-01", "iptal", 1D)
        Dim kept As Integer = Payment("1993-01-02", "aktif", 1D)
        TestDatabase.Query("INSERT INTO GIDER_HAREKETLERI_ARSIV (ID, DURUM) VALUES (@p0, 'IPTAL')", cancelled)
        TestDatabase.Query("INSERT INTO GIDER_HAREKETLERI_ARSIV (ID, DURUM) VALUES (@p0, 'AKTIF')", kept)
        ElleFen.SelectionLoader.dof.GIDERLER_SILME = True
        Using list As New TorvoRio.GIDERLER_ANA
            DialogsShown(Sub() list.Show(), list)
            For Each id As Integer In {cancelled, kept}
                list.DGV_GIDER.Rows.Clear()
                list.DGV_GIDER.Rows.Add(CObj(id))
                list.DGV_GIDER.CurrentCell = list.DGV_GIDER.Rows(0).Cells(0)
                DialogsShown(Sub() Handle(list, "GIDER_HAREKET_SIL_Click"), list)
            Next
        End Using
        Assert.Equal(0, TestDatabase.Query("SELECT ID FROM GIDERODEMELER WHERE ID = @p0", cancelled).Rows.Count)
        Assert.Equal(1, TestDatabase.Query("SELECT ID FROM GIDERODEMELER WHERE ID = @p0", kept).Rows.Count)
    End Sub

End Class
