Imports System.Globalization
Imports System.Linq
Imports System.Threading
Imports System.Windows.Forms
Imports TorvoRio

''' <summary>
''' Accounts: the card list with its quick and detailed search and the picker it fills, the next card
''' code, the card screen, deleting a card, the account groups, the balance postings the movements
''' rest on, the movement list's period and a transfer's receipt.
''' </summary>
Public Class CariTests

    ''' <summary>A card as the program stores one (for the company's empty YEARLY_IDENTITY). Gives its ID.</summary>
    Private Shared Function Card(ByVal code As String, ByVal title As String, ByVal group As String, ByVal balance As Decimal, Optional ByVal city As String = "") As Integer
        Return CInt(TestDatabase.Query("INSERT INTO CARI (KODU, UNVANI, GRUP, IL, BORC, ALACAK, BAKIYE, DURUMU, YEARLY_IDENTITY) " &
                                       "VALUES (@p0, @p1, @p2, @p3, @p4, 0, @p4, 1, '') RETURNING ID", code, title, group, city, balance).Rows(0)(0))
    End Function

    Private Shared Function Movement(ByVal cardId As Integer, ByVal day As String, ByVal note As String, ByVal credit As Decimal) As Integer
        Return CInt(TestDatabase.Query("INSERT INTO CARI_HAREKET (TARIH, ISLEMNO, ACIKLAMA, ALACAK_TUTAR, BORC_TUTAR, CARI_ID, YEARLY_IDENTITY) " &
                                       "VALUES (@p0, @p1, @p1, @p2, 0, @p3, '') RETURNING ID", day, note, credit, cardId).Rows(0)(0))
    End Function

    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub TheQuickSearchFindsCardsByCodeTitleOrGroup()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("Q")
        Card(key & "1", "Ahmet", "TOPTAN", 10D)
        Card("X" & key, key & " Ltd", "", -5D)
        Card(NewKey("Z"), "Mehmet", key, 0D)
        Using window As New CARI_ANA
            window.TEXT1.Text = key
            window.CARI_ARA()
            Dim found As String() = Column(window.DGV_CARI, "C_UNVANI").Zip(Column(window.DGV_CARI, "C_BAKIYEDURUM"), Function(t, d) t & "=" & d).ToArray()
            Assert.Equal({"Ahmet=BORÇLU", "Mehmet=-", key & " Ltd=ALACAKLI"}, found.OrderBy(Function(x) x).ToArray())
            ' With no card found, the movements and process buttons do nothing.
            window.TEXT1.Text = NewKey("QN")
            window.CARI_ARA()
            Assert.Equal(0, window.DGV_CARI.Rows.Count)
            Handle(window, "CARI_KART_ARA")
            Handle(window, "KAYDETILERI")
        End Using
    End Sub

    <Fact>
    Public Sub TheDetailedSearchNarrowsByTitleAndCityAndFillsThePicker()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("D")
        Card(key & "A", key & " Alfa", "", 1500.5D, "ANKARA")
        Card(key & "B", key & " Beta", "", 0D, "IZMIR")
        Dim query As Class_Query = ElleFen.SelectionLoader.dpb
        query.CARI___CARI_KARTI_SECILEN_SIRALAMA = Class_Query.CARI_KARTI_SIRALAMA.UNVANI_ALFABETIK_Z_A

        Dim byTitle As DataSet = query.CARI_KARTLAR_LISTESI_DETAYLI_QUERY("", key, "", "", "", "", "", "")
        Assert.Equal({key & " Beta", key & " Alfa"}, ColumnValues(byTitle, "UNVANI"))
        Dim byCity As DataSet = query.CARI_KARTLAR_LISTESI_DETAYLI_QUERY("", key, "", "", "ANK", "", "", "")
        Using picker As New CARI_SEC
            picker.CARI_SEC_LISTESI_YUKLE(byCity)
            Assert.Equal(1, picker.DGV_CARI.Rows.Count)
            Assert.Equal(key & "A", CStr(picker.DGV_CARI.Rows(0).Cells(1).Value))
            Assert.Equal(1500.5D, CDec(picker.DGV_CARI.Rows(0).Cells(4).Value))
        End Using
    End Sub

    <Fact>
    Public Sub TheCardScreenOffersTheNextCodeAndRefusesACardWithoutTitle()
        TestDatabase.UseTestDatabase()
        Dim last As Integer = Card(NewKey("K"), "Son", "", 0D)
        Using window As New CARI_EKLE
            Handle(window, "Button_KodUret_Click")
            Assert.Equal(CStr(last).PadLeft(13, "0"c), window.Text_Kodu.Text)
            window.Text_Unvani.Text = "   "
            Assert.Equal(1, DialogsShown(Sub() Handle(window, "Button_Kaydet_Click"), window))
        End Using
        Assert.Equal(0, TestDatabase.Query("SELECT COUNT(*) FROM CARI WHERE ID > @p0", last).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ACardAndItsMovementKeepQuotesInTheirColumns()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("T")
        Dim sql As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        sql.CARI_KARTI_EKLE(key, "O'Brien Ltd", "", "", "", "", "", "Ali'nin sokağı", "", "", "", "", "", True, "0", 5)
        Dim id As Integer = CInt(TestDatabase.Query("SELECT ID FROM CARI WHERE KODU = @p0", key).Rows(0)(0))
        sql.CARI_KARTI_GUNCELLE(id, KOLON_ID, key, "O'Brien Ltd", "", "", "", "", "", "Veli'nin sokağı", "", "", "", "", "Ayşe'ye sor", False, "0", "5")
        sql.CARI_HAREKET_KAYIT_ALACAK_EKLE("2024-01-05 10:00:00", key, "TAHSILAT", "O'Brien'dan", "10", id, key, "O'Brien Ltd")
        Dim row As DataRow = TestDatabase.Query("SELECT UNVANI, ADRES, NOT_, DURUMU, CARI_BONUS_YUZDESI FROM CARI WHERE ID = @p0", id).Rows(0)
        Assert.Equal({"O'Brien Ltd", "Veli'nin sokağı", "Ayşe'ye sor", "0", "5"}, {CStr(row(0)), CStr(row(1)), CStr(row(2)), CStr(row(3)), CStr(row(4))})
        Assert.Equal("O'Brien'dan", TestDatabase.Query("SELECT ACIKLAMA FROM CARI_HAREKET WHERE CARI_ID = @p0 AND CARI_UNVANI = @p1", id, "O'Brien Ltd").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TheCardScreenShowsTheCardWithItsBalanceAndCollections()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("G")
        Dim id As Integer = Card(key, key & " AŞ", "BAYI", -250D, "BURSA")
        Movement(id, "1995-01-02", key, 250D)
        Dim screen As CARI_GOSTER = Global.My.MyProject.Forms.CARI_GOSTER
        Call New Cls_Cari().CARI_KART_BILGILERI_GOSTER(id, False, False)
        Assert.Equal({key, key & " AŞ", "BAYI", "BURSA"}, {screen.Text_Kodu.Text, screen.Text_Unvani.Text, screen.Combo_Grup.Text, screen.Text_Il.Text})
        Assert.Equal("ALACAKLI", screen.Label_BakiyeDurumu.Text)
        Assert.Equal("1", screen.Label_ToplamAlacakHareketi.Text)
    End Sub

    <Fact>
    Public Sub ACardWithAnInvoiceIsKeptAndADeletedCardTakesItsMovements()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("S")
        Dim billed As Integer = Card(key & "F", "Faturali", "", 0D)
        TestDatabase.Query("INSERT INTO FATURA (FATURA_NO, CARI_ID, FATURA_TARIH) VALUES (@p0, @p1, '2001.05.05')", key, billed)
        Using window As New CARI_ANA
            window.Show()
            window.TEXT1.Text = key & "F"
            window.CARI_ARA()
            Assert.Equal(1, DialogsShown(Sub() Handle(window, "SATIRLAR"), window))
        End Using
        Assert.Equal(1, TestDatabase.Query("SELECT COUNT(*) FROM CARI WHERE ID = @p0", billed).Rows(0)(0))

        Dim gone As Integer = Card(key & "G", "Silinen", "", 0D)
        Dim kept As Integer = Card(key & "K", "Kalan", "", 0D)
        Movement(gone, "2001-01-01", key, 5D)
        Movement(kept, "2001-01-01", key, 7D)
        KAYIT_SIL(Nothing, gone, KOLON_ID, 0)
        HAREKET_SIL(Nothing, CStr(gone), KOLON_HAREKET_ID)
        Assert.Equal(0, TestDatabase.Query("SELECT COUNT(*) FROM CARI WHERE ID = @p0", gone).Rows(0)(0))
        Assert.Equal({7D}, TestDatabase.Query("SELECT ALACAK_TUTAR FROM CARI_HAREKET WHERE ACIKLAMA = @p0", key).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub TheGroupWindowAddsAGroupOnce()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("GR")
        Using window As New CARI_TANIMLAR
            window.Text_Grup.Text = key
            Handle(window, "Button_Kaydet_Click")
            Assert.Contains(key, Column(window.DGV_GRUP, window.DGV_GRUP.Columns(0).Name))
            window.Text_Grup.Text = key
            Assert.Equal(1, DialogsShown(Sub() Handle(window, "Button_Kaydet_Click"), window))
        End Using
        Assert.Equal(1, TestDatabase.Query("SELECT COUNT(*) FROM C_GRUP WHERE GRUP = @p0", key).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TheGroupWindowDeletesNoGroupOnAHeaderClickAndReportsAGroupItCannotSave()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("GH")
        TestDatabase.Query("INSERT INTO C_GRUP (GRUP) VALUES (@p0)", key)
        Using window As New CARI_TANIMLAR
            window.Show()
            Dim headerClick As New DataGridViewCellEventArgs(1, -1)
            Assert.Equal(0, DialogsShown(Sub() window.GetType().GetMethod("DGV_GRUP_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(window, {window.DGV_GRUP, headerClick}), window))
            window.Text_Grup.Text = key & New String("X"c, 100)
            Assert.Equal(1, DialogsShown(Sub() Handle(window, "Button_Kaydet_Click"), window))
        End Using
        Assert.Equal(1, TestDatabase.Query("SELECT COUNT(*) FROM C_GRUP WHERE GRUP = @p0", key).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ADebitOrCreditTypedInTheUsersFormatIsPostedAndItsReversalUndoesIt()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = Card(NewKey("B"), "Bakiye", "", 0D)
        Dim sql As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            sql.CARI_KARTI_BORC_BAKIYE_GUNCELLE(id, "ID", "1.234,50", True)
            sql.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(id, "ID", "200", True)
            Dim row As DataRow = TestDatabase.Query("SELECT BORC, ALACAK, BAKIYE FROM CARI WHERE ID = @p0", id).Rows(0)
            Assert.Equal({1234.5D, 200D, -1034.5D}, {CDec(row(0)), CDec(row(1)), CDec(row(2))})
            sql.CARI_KARTI_BORC_BAKIYE_GUNCELLE(id, "ID", "1.234,50", False)
            sql.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(id, "ID", "200", False)
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
        Dim back As DataRow = TestDatabase.Query("SELECT BORC, ALACAK, BAKIYE FROM CARI WHERE ID = @p0", id).Rows(0)
        Assert.Equal({0D, 0D, 0D}, {CDec(back(0)), CDec(back(1)), CDec(back(2))})
    End Sub

    <Fact>
    Public Sub TheMovementListKeepsToTheAccountAndThePeriodNewestFirst()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("H")
        Dim id As Integer = Card(key, "Hareketli", "", 0D)
        Dim other As Integer = Card(key & "O", "Diger", "", 0D)
        Movement(id, "1993-02-27 10:00:00", key & "a", 1D)
        Movement(id, "1993-03-01 09:00:00", key & "b", 2D)
        Movement(id, "1993-03-31 23:00:00", key & "c", 3D)
        Movement(other, "1993-03-15 12:00:00", key & "x", 4D)
        Movement(id, "1993-04-01 00:00:00", key & "d", 5D)
        Dim query As Class_Query = ElleFen.SelectionLoader.dpb
        query.CARI___CARI_HAREKET_SECILEN_SIRALAMA = Class_Query.CARI_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
        Dim list As DataSet = query.CARI_HAREKETLER_LISTESI_QUERY(id, "1993.03.01", "1993.03.31", "", "", "")
        Assert.Equal({key & "c", key & "b"}, ColumnValues(list, "ACIKLAMA"))
    End Sub

    <Fact>
    Public Sub ABankTransferReceiptIsPrintedOnTheDesignOfItsSide()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = Movement(Card(NewKey("M"), "Makbuz", "", 0D), "2001-01-01", "havale", 10D)
        Dim klasor As String = IO.Path.Combine(Application.StartupPath, "Raporlar", "Makbuz")
        IO.Directory.CreateDirectory(klasor)
        Dim hareket As New Cls_CariHareket
        Try
            IO.File.WriteAllText(IO.Path.Combine(klasor, "ALACAK_EKLE.frx"), "<Report/>")
            hareket.MAKBUZ_YAZDIR(id, Cls_CariHareket.Cari_Hareket_Tipi.Bankaya_Gelen_Havale)
            IO.File.Move(IO.Path.Combine(klasor, "ALACAK_EKLE.frx"), IO.Path.Combine(klasor, "BORC_EKLE.frx"))
            hareket.MAKBUZ_YAZDIR(id, Cls_CariHareket.Cari_Hareket_Tipi.Bankadan_Gonderilen_Havale)
        Finally
            For Each tasarim As String In IO.Directory.GetFiles(klasor, "*_EKLE.frx")
                IO.File.Delete(tasarim)
            Next
        End Try
    End Sub

End Class
