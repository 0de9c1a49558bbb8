Imports System.Globalization
Imports System.Linq
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports TorvoRio

''' <summary>
''' Stock: the card list and its detailed search, the new card window with its barcode menu, the card
''' view's VAT split and statistics, deleting a card, the definitions and the stock picker.
''' </summary>
Public Class StokTests

    ''' <summary>A card as the program stores one (empty groups, the company's FIRMA_ID). Gives its ID.</summary>
    Private Shared Function Card(ByVal code As String, ByVal active As Integer, Optional ByVal barcode As String = "", Optional ByVal company As String = Nothing) As Integer
        Return CInt(TestDatabase.Query("INSERT INTO TIGER3STOK (KODU, BARKODU, ADI, TURU, GRUP, ARA_GRUP, ALT_GRUP, BIRIM, KDV_YUZDE, ALIS_KDVSI, ALIS_FIYATI, SATIS_KDVSI, SATIS_FIYATI, STOK_DURUM, FIRMA_ID) " &
                                       "VALUES (@p0, @p1, @p0, '', '', '', '', 'ADET', 18, 'E', 118, 'H', 100, @p2, @p3) RETURNING ID",
                                       code, barcode, active, If(company, ElleFen.SelectionLoader.nextİd)).Rows(0)(0))
    End Function

    <Fact>
    Public Sub TheListKeepsTheQuickListsCardsAndTheDetailedSearchFindsAll()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("L")
        Card(key & "P", 0)
        Card(key & "A", 1)
        Dim query As Class_Query = ElleFen.SelectionLoader.dpb
        query.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.SIFIRLA

        ' STOK_ARA with the empty search box, and the detailed search's button with every field empty.
        Dim quick As String() = ColumnValues(query.STOK_KARTLAR_LISTESI_QUERY("", "", "", "", "", ""), "KODU")
        Assert.Contains(key & "P", quick)
        Assert.DoesNotContain(key & "A", quick)
        Dim detailed As String() = ColumnValues(query.STOK_KARTLARI_DETAYLI_QUERY("", "", "", "", "", "", "", "", "", "", ""), "KODU")
        Assert.Contains(key & "P", detailed)
        Assert.Contains(key & "A", detailed)

        ' A sort item of STOK_ANA's menu orders the list by the card's own columns.
        Card(key & "Q", 0)
        query.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.ALFABETIK_Z_A
        Dim sorted As String() = ColumnValues(query.STOK_KARTLAR_LISTESI_QUERY("", "", "", "", "", ""), "KODU")
        Assert.True(Array.IndexOf(sorted, key & "Q") >= 0 AndAlso Array.IndexOf(sorted, key & "Q") < Array.IndexOf(sorted, key & "P"))
        query.STOK___STOK_KARTI_SECILEN_SIRALAMA = Class_Query.STOK_KARTI_SIRALAMA.SIFIRLA
    End Sub

    <Fact>
    Public Sub TheCardWindowRefusesACardWithoutNameAndSavesOneWithItsNote()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("E")
        Using window As New STOK_EKLE
            window.Text_Kodu.Text = key
            Handle(window, "Button_Kaydet_Click")
            Assert.Equal(0, TestDatabase.Query("SELECT COUNT(*) FROM TIGER3STOK WHERE KODU = @p0", key).Rows(0)(0))
            window.Text_StokAdi.Text = "Vida"
            window.Text_SatisFiyati.Text = "12,5"
            window.Text_Stok_Aciklama.Text = "Ali'nin rafi"
            Handle(window, "Button_Kaydet_Click")
        End Using
        Dim saved As DataRow = TestDatabase.Query("SELECT S.ADI, S.SATIS_FIYATI, S.STOK_DURUM, E.STOK_KART_ACIKLAMA FROM TIGER3STOK S " &
                                                  "JOIN TIGER3STOKEKBILGI E ON E.STOK_KART_ID = S.ID WHERE S.KODU = @p0", key).Rows(0)
        Assert.Equal({"Vida", "12.5", "1", "Ali'nin rafi"}, {CStr(saved(0)), CDec(saved(1)).ToString(CultureInfo.InvariantCulture), CStr(saved(2)), CStr(saved(3))})
    End Sub

    <Fact>
    Public Sub TheCardWindowClosedByItsCloseBoxOpensWithTheSameSubAndMiddleGroups()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("Y")
        TestDatabase.Query("INSERT INTO STOK_ALT_GRUPLARI (ALT_GRUP_ADI) VALUES (@p0)", key)
        TestDatabase.Query("INSERT INTO STOK_ARA_GRUPLARI (ARA_GRUP_ADI) VALUES (@p0)", key)
        ' The close box saves these two lists' choices; only the close button saves the group's.
        If GetSetting("ElleFen", "AYARLAR_STOK_EKLE", "GRUP") <> "" Then DeleteSetting("ElleFen", "AYARLAR_STOK_EKLE", "GRUP")
        Using window As New STOK_EKLE
            window.Show()
            window.Combo_AltGrup.SelectedIndex = window.Combo_AltGrup.FindStringExact(key)
            window.Combo_Ara_Grup.SelectedIndex = window.Combo_Ara_Grup.FindStringExact(key)
            window.Close()
        End Using
        Using window As New STOK_EKLE
            window.Show()
            Assert.Equal({key, key}, {window.Combo_AltGrup.Text, window.Combo_Ara_Grup.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AnEntryMovementKeepsItsDescription()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("M")
        Dim id As Integer = Card(key, 1)
        ' As STOK_ISLEMYAP's save button passes a purchase with its description.
        ElleFen.SelectionLoader.don.STOK_HAREKET_KAYIT_GIRIS_EKLE("05.03.1995", "1", "ALIS_FATURASI", "Ali'nin rafi", "2", "5", "0", "10", "0", "0", id, key, key, "")
        Assert.Equal("Ali'nin rafi", CStr(TestDatabase.Query("SELECT ACIKLAMA FROM TIGER3STOKHAREKET WHERE STOK_ID = @p0", id).Rows(0)(0)))
        ' A description longer than its column is refused, and the caller is told.
        Assert.Throws(Of FirebirdSql.Data.FirebirdClient.FbException)(Sub() ElleFen.SelectionLoader.don.STOK_HAREKET_KAYIT_GIRIS_EKLE("05.03.1995", "2", "ALIS_FATURASI", New String("a"c, 501), "2", "5", "0", "10", "0", "0", id, key, key, ""))
    End Sub

    <Fact>
    Public Sub TheBarcodeMenuMakesEan8AndEan13CodesWithAValidCheckDigit()
        Dim prefix As String = ElleFen.SelectionLoader.dog.STOK_EAN13_ILK3_HANE
        ElleFen.SelectionLoader.dog.STOK_EAN13_ILK3_HANE = "869"
        Try
            Using window As New STOK_EKLE
                Dim make As MethodInfo = GetType(STOK_EKLE).GetMethod("BARKOD_URET", BindingFlags.Instance Or BindingFlags.NonPublic)
                For i As Integer = 1 To 40
                    For Each item As ToolStripMenuItem In {window.ToolStripMenuItem1, window.ToolStripMenuItem2}
                        make.Invoke(window, New Object() {item, EventArgs.Empty})
                        Dim code As String = window.Text_Barkodu.Text
                        Assert.Equal(If(item Is window.ToolStripMenuItem1, 8, 13), code.Length)
                        Dim sum As Integer = 0
                        For p As Integer = 0 To code.Length - 2
                            sum += CInt(Val(code(p))) * If((code.Length - 1 - p) Mod 2 = 1, 3, 1)
                        Next
                        Assert.Equal((10 - sum Mod 10) Mod 10, CInt(Val(code(code.Length - 1))))
                        If item Is window.ToolStripMenuItem2 Then Assert.StartsWith("869", code)
                    Next
                Next
            End Using
        Finally
            ElleFen.SelectionLoader.dog.STOK_EAN13_ILK3_HANE = prefix
        End Try
    End Sub

    <Fact>
    Public Sub TheCardViewSplitsTheVatAndCountsOnlyTheCardsOwnMovements()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("V")
        Dim id As Integer = Card(key, 1)
        Dim other As Integer = Card(key & "X", 1)
        For Each entry In {Tuple.Create(id, 5, 50), Tuple.Create(other, 7, 70)}
            TestDatabase.Query("INSERT INTO TIGER3STOKHAREKET (TARIH, STOK_ID, GIRENMIKTAR, ALIS_FIYATI, TOPLAM_ALIS_TUTAR) VALUES (CURRENT_TIMESTAMP, @p0, @p1, 10, @p2)",
                               entry.Item1, entry.Item2, entry.Item3)
        Next
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            Call New Cls_Stok().STOK_KART_BILGILERI_GOSTER(id, False, False)
            Dim screen As STOK_GOSTER = Global.My.MyProject.Forms.STOK_GOSTER
            ' Purchase 118 with VAT included at 18 %, sale 100 without.
            Assert.Equal({"18.00", "100.00", "18.00", "118.00"}, {screen.Label_Fiyatlar_AlisKdv1.Text, screen.Label_Fiyatlar_KdvsizAlis1.Text,
                                                                 screen.Label_Fiyatlar_SatisKdv1.Text, screen.Label_Fiyatlar_KdvliSatis1.Text})
            Assert.Equal({"50.00", "5.00"}, {screen.Label_DurumAlisTutari.Text, screen.lbl_AlisAdedi.Text})
            ' A card with no movement this year: the sums come back null and show as zero.
            Call New Cls_Stok().STOK_KART_BILGILERI_GOSTER(Card(key & "N", 1), False, False)
            Assert.Equal({"0.00", "0.00"}, {screen.Label_DurumAlisTutari.Text, screen.lbl_AlisAdedi.Text})
            ' Where the decimal separator is a comma: purchase 100 with VAT included and sale 99 without,
            ' and half a unit in stock, bought this year for 0.5.
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("tr-TR")
            Dim comma As Integer = Card(key & "C", 1)
            TestDatabase.Query("UPDATE TIGER3STOK SET ALIS_FIYATI = 100, SATIS_FIYATI = 99, GIREN = 0.5 WHERE ID = @p0", comma)
            TestDatabase.Query("INSERT INTO TIGER3STOKHAREKET (TARIH, STOK_ID, GIRENMIKTAR, ALIS_FIYATI, TOPLAM_ALIS_TUTAR) VALUES (CURRENT_TIMESTAMP, @p0, 0.5, 1, 0.5)", comma)
            Call New Cls_Stok().STOK_KART_BILGILERI_GOSTER(comma, False, False)
            Assert.Equal({"15,25", "84,75", "17,82", "116,82"}, {screen.Label_Fiyatlar_AlisKdv1.Text, screen.Label_Fiyatlar_KdvsizAlis1.Text,
                                                                 screen.Label_Fiyatlar_SatisKdv1.Text, screen.Label_Fiyatlar_KdvliSatis1.Text})
            ' Only entries: each share bar is full.
            Assert.Equal({100, 100, 100}, {screen.CircleProgress1.Value, screen.CircleProgress2.Value, screen.CircleProgress3.Value})
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub TheMovementSearchKeepsToThePeriodInTheChosenOrder()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = Card(NewKey("H"), 1)
        For Each entry In {Tuple.Create("1995-03-05", 10), Tuple.Create("1995-03-20", 30), Tuple.Create("1995-04-02", 20)}
            TestDatabase.Query("INSERT INTO TIGER3STOKHAREKET (TARIH, ISLEMNO, STOK_ID, GIRENMIKTAR, ALIS_FIYATI) VALUES (@p0, @p0, @p1, 1, @p2)", entry.Item1, id, entry.Item2)
        Next
        Dim query As Class_Query = ElleFen.SelectionLoader.dpb
        query.STOK___STOK_HAREKET_SECILEN_SIRALAMA = Class_Query.STOK_HAREKETLER_SIRALAMA.EN_YUKSEK_ALIS
        ' As the detailed search's button passes them, with the date range on.
        Dim found As DataSet = query.STOK_HAREKETLER_DETAYLI_QUERY(CStr(id), "01.03.1995", "31.03.1995", "", Nothing, Nothing, "", "", "")
        Assert.Equal({"1995-03-20", "1995-03-05"}, ColumnValues(found, "ISLEM_NO"))
        ' With the date range off both dates come empty, and every movement of the card is listed.
        found = query.STOK_HAREKETLER_DETAYLI_QUERY(CStr(id), "", "", "", Nothing, Nothing, "", "", "")
        Assert.Equal({"1995-03-20", "1995-04-02", "1995-03-05"}, ColumnValues(found, "ISLEM_NO"))
    End Sub

    <Fact>
    Public Sub DeletingACardLeavesAnotherCompanysCard()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("S")
        Dim own As Integer = Card(key, 1)
        Dim foreign As Integer = Card(key & "F", 1, "", "X" & key)
        ElleFen.SelectionLoader.don.STOK_KARTI_SIL(own, "ID")
        ElleFen.SelectionLoader.don.STOK_KARTI_SIL(foreign, "ID")
        Assert.Equal({key & "F"}, TestDatabase.Query("SELECT KODU FROM TIGER3STOK WHERE KODU STARTING WITH @p0", key).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        ' The inventory report's delete asks once and, with the card still there, reports no deletion.
        Using report As New RAPOR_STOK_ENVANTER
            report.DGV_STOK.Rows.Add(Nothing, Nothing, Nothing, Nothing, foreign)
            report.DGV_STOK.CurrentCell = report.DGV_STOK.Rows(0).Cells(4)
            Assert.Equal(1, DialogsShown(Sub() Handle(report, "ToolStripMenuItem4_Click_1")))
        End Using
    End Sub

    <Fact>
    Public Sub TheDefinitionsWindowSavesAGroupAndListsIt()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("G")
        Dim window As STOK_TANIMLAR = Global.My.MyProject.Forms.STOK_TANIMLAR
        window.Text_Grup.Text = key
        Handle(window, "Button_Kaydet_Grup_Click")
        Assert.Equal(1, TestDatabase.Query("SELECT COUNT(*) FROM STOK_GRUPLARI WHERE GRUP_ADI = @p0", key).Rows(0)(0))
        Assert.Contains(key, window.DGV_GRUP.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
    End Sub

    <Fact>
    Public Sub ThePickerFindsCardsByCodeOrBarcodeWhateverTheCase()
        TestDatabase.UseTestDatabase()
        Dim key As String = NewKey("P")
        Card(key & "1", 1)
        Dim byBarcode As String = NewKey("Q")
        Card(byBarcode, 1, "B" & key)
        Card(NewKey("R"), 1)
        Using picker As New STOK_SEC
            picker.TEXT1.Text = key.ToLowerInvariant()
            Handle(picker, "BTN_SORGULA_Click")
            Assert.Equal({key & "1", byBarcode}, picker.DGV_STOK.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("C_KODU").Value)).OrderBy(Function(c) c.Substring(0, 1)).ToArray())
        End Using
    End Sub

End Class
