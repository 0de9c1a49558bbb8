Imports System.Linq
Imports System.Windows.Forms
Imports TorvoRio

''' <summary>
''' Cash and bank: the cash list with its period and search and the detailed search, the cash card
''' list, a card's postings, choosing a cash box, counting money, and the bank account list with its
''' sort, the next bank code, the bank movement list and the bank picker.
''' </summary>
Public Class KasaBankaTests

    ''' <summary>A cash movement as the given SQL stores one.</summary>
    Private Shared Sub CashMovement(ByVal box As Integer, ByVal day As Date, ByVal kind As String, ByVal inAmount As Decimal, ByVal outAmount As Decimal)
        TestDatabase.Query("INSERT INTO KASA_HAREKET (ID, TARIH, ISLEM_NO, ISLEM_TURU, ACIKLAMA, GIREN, CIKAN, KASA_ID) VALUES (@p0, @p1, @p2, @p2, @p2, @p3, @p4, @p5)",
                           NewId(), day, kind, inAmount, outAmount, box)
    End Sub

    ''' <summary>A bank account with its deposited and withdrawn totals. Gives its ID.</summary>
    Private Shared Function BankAccount(ByVal code As String, ByVal name As String, ByVal deposited As Decimal, ByVal withdrawn As Decimal) As Integer
        Dim id As Integer = NewId()
        TestDatabase.Query("INSERT INTO KASABANKA (ID, KODU, BANKA_ADI, HESAP_ADI, HESAP_NO, HESAP_TURU, TOPLAM_YATIRILAN, TOPLAM_CEKILEN) VALUES (@p0, @p1, @p2, @p2, @p1, 'TL', @p3, @p4)",
                           id, code, name, deposited, withdrawn)
        Return id
    End Function

    <Fact>
    Public Sub TheCashListShowsTheChosenBoxInThePeriodWithItsTotals()
        TestDatabase.UseTestDatabase()
        Dim box As Integer = NewId()
        CashMovement(box, Today, "TAHSILAT", 100D, 0D)
        CashMovement(box, Today, "ODEME", 0D, 30D)
        CashMovement(box, Today.AddDays(-40), "TAHSILAT", 1000D, 0D)
        ElleFen.SelectionLoader.dpi.KASA_HAREKET_SECILEN_KASA_ID = box
        Using window As New KASA_ANA
            window.BugünküHareketlerToolStripMenuItem.PerformClick()
            Assert.Equal({FormatNumber(100, 2), FormatNumber(30, 2), FormatNumber(70, 2)}, {window.LBL_GIRENTUTAR.Text, window.LBL_CIKANTUTAR.Text, window.LBL_KASATOPLAMI.Text})
            window.TümHareketlerToolStripMenuItem.PerformClick()
            Assert.Equal(FormatNumber(1070, 2), window.LBL_KASATOPLAMI.Text)
            ' The search box keeps the movements whose kind holds its text.
            window.TEXT1.Text = "odeme"
            window.KASA_HAREKET_ARA()
            Assert.Equal({FormatNumber(0, 2), FormatNumber(30, 2)}, {window.LBL_GIRENTUTAR.Text, window.LBL_CIKANTUTAR.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TheDetailedCashSearchTakesTheBoxTheDaysAndTheDirection()
        TestDatabase.UseTestDatabase()
        Dim box As Integer = NewId()
        CashMovement(box, New Date(2024, 3, 10, 15, 0, 0), "A", 50D, 0D)
        CashMovement(box, New Date(2024, 3, 10, 9, 0, 0), "B", 0D, 20D)
        CashMovement(box, New Date(2024, 3, 11), "C", 70D, 0D)
        Dim day As DataSet = MODULEKASA.KASA_HAREKET_ARA(ElleFen.Baglanti.SqlCon, CStr(box), "2024-03-10 00:00:00", "2024-03-10 23:59:59", "", "", "", "", "", "")
        Assert.Equal({"B", "A"}, ColumnValues(day, "ISLEM_NO"))
        Dim incoming As DataSet = MODULEKASA.KASA_HAREKET_ARA(ElleFen.Baglanti.SqlCon, CStr(box), "", "", "", "", "GIRIS", "", "", "")
        Assert.Equal({"A", "C"}, ColumnValues(incoming, "ISLEM_NO"))
    End Sub

    <Fact>
    Public Sub ANewCashCardIsListedAndItsPostingsMoveItsBalance()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = NewId()
        Dim kasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' The given statements write SelectionLoader.nextİd into the ID column.
        Dim company As String = ElleFen.SelectionLoader.nextİd
        ElleFen.SelectionLoader.nextİd = CStr(id)
        kasa.KASA_KARTI_EKLE("K" & id, "KASA " & id, True)
        ' Income, an expense, then the income taken back as an edit or a deletion does.
        kasa.KASA_KARTI_GIREN_BAKIYE_GUNCELLE(id, "ID", "100,50", True)
        kasa.KASA_KARTI_CIKAN_BAKIYE_GUNCELLE(id, "ID", "30", True)
        kasa.KASA_KARTI_GIREN_BAKIYE_GUNCELLE(id, "ID", "100,50", False)
        Dim card As DataRow = TestDatabase.Query("SELECT GIREN, CIKAN, BAKIYE, KAYIT_TARIHI FROM KASA WHERE ID = @p0", id).Rows(0)
        Assert.Equal({0D, 30D, -30D}, {CDec(card("GIREN")), CDec(card("CIKAN")), CDec(card("BAKIYE"))})
        Assert.False(IsDBNull(card("KAYIT_TARIHI")))

        kasa.KASA_HAREKET_KAYIT_GIRIS_EKLE("2024-05-01 10:00:00", "G" & id, "GENEL GELİR", "", "12,5", id, "K" & id, "KASA " & id)
        kasa.KASA_HAREKET_KAYIT_CIKIS_EKLE("2024-05-01 11:00:00", "C" & id, "GENEL GİDER", "", "2", id, "K" & id, "KASA " & id)
        ElleFen.SelectionLoader.nextİd = company
        Dim moves As DataTable = TestDatabase.Query("SELECT GIREN, CIKAN FROM KASA_HAREKET WHERE KASA_ID = @p0 ORDER BY TARIH", id)
        Assert.Equal({12.5D, 0D, 0D, 2D}, {CDec(moves.Rows(0)(0)), CDec(moves.Rows(0)(1)), CDec(moves.Rows(1)(0)), CDec(moves.Rows(1)(1))})

        ' The card list marks the default box and counts every card.
        MODULEKASA.VARSAYILAN_KASA_ID = id
        Using window As New KASA_KARTLARI
            window.KASA_KARTILARI_LISTESI_YUKLE()
            Dim row As DataGridViewRow = window.DGV_KASA.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = id)
            Assert.True(row.DefaultCellStyle.Font.Bold)
            Assert.Equal("Kayıt Sayısı : " & window.DGV_KASA.Rows.Count, window.LABEL_KASAKARTSAYISI.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ACarryOverDeleteTakesTheYearsCashCardsOfThisBusinessOnly()
        TestDatabase.UseTestDatabase()
        Dim own As Integer = NewId()
        Dim other As Integer = NewId()
        For Each card As Integer In {own, other}
            TestDatabase.Query("INSERT INTO KASA (ID, KODU, KASA_ADI, YIL) VALUES (@p0, @p1, @p1, '1990')", card, "Y" & card)
        Next
        ElleFen.SelectionLoader.nextİd = CStr(own)
        ElleFen.SelectionLoader.doi.KASA_KARTI_DEVIRDEN_SIL("1990")
        ElleFen.SelectionLoader.nextİd = ""
        Assert.Equal({CStr(other)}, TestDatabase.Query("SELECT ID FROM KASA WHERE ID IN (@p0, @p1)", own, other).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub ChoosingACashBoxHandsItToTheEntryWindow()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = NewId()
        TestDatabase.Query("INSERT INTO KASA (ID, KODU, KASA_ADI, GIREN, CIKAN) VALUES (@p0, @p1, @p1, 80, 30)", id, "S" & id)
        Using picker As New KASAKARTI_SEC
            picker.Show()
            Dim row As DataGridViewRow = picker.DGV_KASA.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = id)
            Assert.Equal(50D, CDec(row.Cells(5).Value))
            picker.DGV_KASA.CurrentCell = row.Cells(1)
            ' A transfer's first box takes the choice.
            ElleFen.ToolboxProvider.cav = MODULEKASA.KASA_SECIM_TURU.VIRMAN
            Global.My.MyProject.Forms.KASA_HAREKET_EKLE.aoj = 1
            picker.Button_Sec.PerformClick()
        End Using
        Assert.Equal(id, CInt(Global.My.MyProject.Forms.KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue))
    End Sub

    <Fact>
    Public Sub ATransferToTheSameCashBoxIsRefused()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = NewId()
        TestDatabase.Query("INSERT INTO KASA (ID, KODU, KASA_ADI, GIREN, CIKAN) VALUES (@p0, @p1, @p1, 0, 0)", id, CStr(id))
        Dim entry As KASA_HAREKET_EKLE = Global.My.MyProject.Forms.KASA_HAREKET_EKLE
        ' The user picks the box as the transfer's source, and the same box as its target.
        ElleFen.ToolboxProvider.cav = MODULEKASA.KASA_SECIM_TURU.VIRMAN
        Using picker As New KASAKARTI_SEC
            picker.Show()
            picker.DGV_KASA.CurrentCell = picker.DGV_KASA.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = id).Cells(1)
            entry.aoj = 1
            picker.Button_Sec.PerformClick()
        End Using
        entry.Combo_Kasa2.SelectedValue = id
        entry.cmbBelge.Text = "VIRMAN"
        entry.Text_EvrakNo.Text = "V" & id
        Class_KayitGoster.SeciliBelgeNo = ""
        ElleFen.ToolboxProvider.nextVersion = 1
        ElleFen.ToolboxProvider.cas = Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris
        Try
            Assert.Equal(1, DialogsShown(Sub() Handle(entry, "btnKaydet_Click"), entry))
            ' The refusal leaves before the document is taken for saving.
            Assert.Equal("", Class_KayitGoster.SeciliBelgeNo)
        Finally
            ElleFen.ToolboxProvider.nextVersion = 0
        End Try
    End Sub

    ''' <summary>
    ''' An edit that is not saved, whether refused for the invoice payment booked on the movement or
    ''' ended by a failure, is told to the user once and not taken as saved: no update prompt, the
    ''' changed number does not become the stored one, and the window is not cleared.
    ''' </summary>
    <Fact>
    Public Sub AnEditThatIsNotSavedIsNotTakenAsSaved()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = NewId()
        TestDatabase.Query("INSERT INTO KASA_HAREKET (ID, ISLEM_NO, KASA_ID) VALUES (@p0, @p1, @p0)", id, "H" & id)
        TestDatabase.Query("INSERT INTO FATURA_ISLEM_HAREKET (ISLEM_HAREKET_ID) VALUES (@p0)", id)
        Dim entry As KASA_HAREKET_EKLE = Global.My.MyProject.Forms.KASA_HAREKET_EKLE
        ElleFen.ToolboxProvider.nextVersion = 2
        ElleFen.ToolboxProvider.cas = Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir
        Try
            ' The movement itself, then one that the lookup does not find.
            For Each movement As Integer In {id, NewId()}
                entry.cmbBelge.Text = "GELIR"
                entry.Combo_Kasa1.Text = CStr(id)
                entry.Text_EvrakNo.Text = "N" & id
                entry.CheckBox_Yazdir.Checked = False
                entry.Check_Temizle.Checked = True
                Class_KayitGoster.EskiBelgeNo = "H" & id
                Class_KayitGoster.Sorgu = "SELECT ID AS KASA_HAREKET_ID FROM KASA_HAREKET WHERE ID = " & movement
                Assert.Equal(1, DialogsShown(Sub() Handle(entry, "btnKaydet_Click"), entry))
                Assert.Equal({"H" & id, CStr(id)}, {Class_KayitGoster.EskiBelgeNo, entry.Combo_Kasa1.Text})
            Next
        Finally
            ElleFen.ToolboxProvider.nextVersion = 0
            Class_KayitGoster.Sorgu = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub EscapeLeavesTheCashBoxPickerWithoutChoosing()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = NewId()
        TestDatabase.Query("INSERT INTO KASA (ID, KODU, KASA_ADI, GIREN, CIKAN) VALUES (@p0, @p1, @p1, 0, 0)", id, "E" & id)
        Using picker As New KASAKARTI_SEC
            picker.Show()
            picker.DGV_KASA.CurrentCell = picker.DGV_KASA.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = id).Cells(1)
            ElleFen.ToolboxProvider.cav = MODULEKASA.KASA_SECIM_TURU.VIRMAN
            Global.My.MyProject.Forms.KASA_HAREKET_EKLE.aoj = 1
            ' A plain S keeps the window open.
            picker.KASAKARTI_SEC_KeyDown(picker, New KeyEventArgs(Keys.S))
            Assert.False(picker.IsDisposed)
            picker.KASAKARTI_SEC_KeyDown(picker, New KeyEventArgs(Keys.Escape))
            Assert.True(picker.IsDisposed)
        End Using
        Assert.NotEqual(id, CInt(Global.My.MyProject.Forms.KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue))
    End Sub

    <Fact>
    Public Sub TheMoneyCountMultipliesEachDenomination()
        Using window As New PARA_SAYMA
            window.MIKTAR_005.Text = "3"
            window.MIKTAR_050.Text = "1"
            window.MIKTAR_200.Text = "2"
            window.MIKTAR_10.Text = "x"
            Assert.Equal({FormatNumber(0.15, 2), "6", FormatNumber(400.65, 2)}, {window.TOPLAM_005.Text, window.MIKTAR_TOPLAM.Text, window.TOPLAM_TOPLAM.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TheBankListFindsAccountsAndSortsThemByBalance()
        TestDatabase.UseTestDatabase()
        Dim key As String = "BL" & NewId()
        BankAccount(key & "A", "ALFA", 100D, 90D)
        BankAccount(key & "B", "BETA", 500D, 0D)
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = Class_Query.BANKA_KARTI_SIRALAMA.ONCE_YUKSEK_BAKIYE
        Using window As New BANKA_ANA
            window.TEXT1.Text = key
            window.BANKA_ARA()
            Assert.Equal({key & "B", key & "A"}, window.DGV_BANKA.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
            Assert.Equal(FormatNumber(510, 2), window.LBL_TOPLAMBANKA.Text)
            ' With no account found, the process button does nothing.
            window.TEXT1.Text = NewKey("BN")
            window.BANKA_ARA()
            Assert.Equal(0, window.DGV_BANKA.Rows.Count)
            Handle(window, "IslemMenusu_Click")
        End Using
    End Sub

    <Fact>
    Public Sub TheBankCardShowsTheAccountWithItsBalance()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = BankAccount("BC" & NewId(), "ZETA", 500D, 120D)
        TestDatabase.Query("UPDATE KASABANKA SET SUBE = 'Konak', OZELKOD = '', SUBE_ACILIS_TARIHI = '', ACIKLAMA = '', CARI_ID = 0 WHERE ID = @p0", id)
        Call New Cls_Banka().BANKA_KART_BILGILERI_GOSTER(id, False, False)
        Dim card As BANKA_GOSTER = Global.My.MyProject.Forms.BANKA_GOSTER
        Assert.Equal({"ZETA", "Konak"}, {card.Text_BankaAdi.Text, card.Text_Sube.Text})
        Assert.Equal({500, 120, 380}.Select(Function(v) FormatNumber(v, 2, TriState.True, TriState.False, TriState.True)).ToArray(),
                     {card.Label_ToplamYatirilan.Text, card.Label_ToplamCekilen.Text, card.Label_KalanBakiye.Text})
    End Sub

    ''' <summary>
    ''' The card's next and previous buttons step through the bank list, one account a press; each then
    ''' stops at the card's hidden query (README).
    ''' </summary>
    <Fact>
    Public Sub TheBankCardStepsThroughTheListOneAccountAPress()
        TestDatabase.UseTestDatabase()
        Dim key As String = "BS" & NewId()
        Dim ids As Integer() = {BankAccount(key & "A", "A", 3D, 0D), BankAccount(key & "B", "B", 2D, 0D), BankAccount(key & "C", "C", 1D, 0D)}
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = Class_Query.BANKA_KARTI_SIRALAMA.ONCE_YUKSEK_BAKIYE
        Dim card As BANKA_GOSTER = Global.My.MyProject.Forms.BANKA_GOSTER
        Using list As BANKA_ANA = Global.My.MyProject.Forms.BANKA_ANA
            DialogsShown(Sub() list.Show(), list)
            list.TEXT1.Text = key
            list.BANKA_ARA()
            For Each press In {("Button_Sonraki_Click", ids(1)), ("Button_Sonraki_Click", ids(2)), ("Button_Onceki_Click", ids(1)), ("Button_Onceki_Click", ids(0))}
                Record.Exception(Sub() Handle(card, press.Item1))
                Assert.Equal({CStr(press.Item2), CStr(press.Item2)}, {SECILIKAYIT, CStr(list.DGV_BANKA.CurrentRow.Cells(0).Value)})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TheNextBankCodeFollowsTheHighestAccountId()
        TestDatabase.UseTestDatabase()
        Dim id As Integer = CInt(TestDatabase.Query("SELECT COALESCE(MAX(ID), 0) + 1000 FROM KASABANKA").Rows(0)(0))
        TestDatabase.Query("INSERT INTO KASABANKA (ID, KODU) VALUES (@p0, 'KOD')", id)
        Dim code As String = ElleFen.SelectionLoader.dok.BANKA_KODU_URET
        Assert.Equal(CStr(id) & CStr(id + 1).PadLeft(9 - CStr(id).Length, "0"c), code)
    End Sub

    <Fact>
    Public Sub TheBankMovementListTotalsTheAccountAndNarrowsBySearch()
        TestDatabase.UseTestDatabase()
        Dim bank As Integer = BankAccount("BM" & NewId(), "GAMA", 0D, 0D)
        For Each m In {("FAIZ GELIRI", 250D, 0D), ("KIRA", 0D, 100D), ("FAIZ", 50D, 0D)}
            TestDatabase.Query("INSERT INTO KASABANKA_HAREKET (ID, TARIH, ISLEMNO, ACILAMA, GIREN, CIKAN, BANKA_ID) VALUES (@p0, CURRENT_TIMESTAMP, @p1, @p1, @p2, @p3, @p4)",
                               NewId(), m.Item1, m.Item2, m.Item3, bank)
        Next
        Dim memory As Class_Hafiza = ElleFen.SelectionLoader.dpi
        memory.BANKA_HAREKET_SECILEN_BANKA_ID = bank
        memory.BANKA_HAREKET_LISTESI_ARAMA___SORGU.Clear()
        memory.BANKA_HAREKET_LISTESI_ARAMA___DEGER.Clear()
        Using window As New BANKA_HAREKETLER
            window.ClearContext()
            Assert.Equal({"3", FormatNumber(200, 2)}, {window.LBL_TOPLAMKAYIT.Text, window.LBL_BANKABAKIYE.Text})
            memory.BANKA_HAREKET_LISTESI_ARAMA___SORGU.Add("ACILAMA")
            memory.BANKA_HAREKET_LISTESI_ARAMA___DEGER.Add("faiz")
            window.ClearContext()
            Assert.Equal({"2", FormatNumber(300, 2)}, {window.LBL_TOPLAMKAYIT.Text, window.LBL_BANKABAKIYE.Text})
        End Using
        memory.BANKA_HAREKET_LISTESI_ARAMA___SORGU.Clear()
        memory.BANKA_HAREKET_LISTESI_ARAMA___DEGER.Clear()
    End Sub

    <Fact>
    Public Sub TheBankPickerListsTheAccountsMatchingItsSearch()
        TestDatabase.UseTestDatabase()
        Dim key As String = "BP" & NewId()
        Dim id As Integer = BankAccount(key, "DELTA", 10D, 0D)
        BankAccount("BQ" & NewId(), "EPSILON", 0D, 0D)
        Using picker As New BANKA_SEC
            ' Opening the picker runs its search.
            picker.TEXT1.Text = key
            picker.Show()
            Assert.Equal({id}, picker.DGV_BANKA.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)).ToArray())
        End Using
    End Sub

End Class
