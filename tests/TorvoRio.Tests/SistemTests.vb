Imports System.Windows.Forms

''' <summary>
''' The system tools: the settings, the users and their rights, the year-end transfer, the backup, the
''' report files and the licence.
''' </summary>
Public Class SistemTests

    <Fact>
    Public Sub TheSettingsAreSavedAndReadBack()
        TestDatabase.UseTestDatabase()
        Dim ayar As New TorvoRio.Class_Ayarlar
        ayar.AYARLAR_OKU()
        ayar.YEDEKLEME_SURESI = 180
        ayar.HER_KAPANISTA_YEDEKLE = True
        ayar.YEDEKLEME_YOLU = "/tmp/yedekler"
        ayar.FATURALAR_KOPYASAYISI = 4
        ayar.AYARLAR_KAYDET()
        Assert.Equal("3 Saatte Bir", TestDatabase.Query("SELECT YEDEKLEME_SURESI FROM AYARLAR").Rows(0)(0))
        Dim okunan As New TorvoRio.Class_Ayarlar
        okunan.AYARLAR_OKU()
        Assert.Equal(180, okunan.YEDEKLEME_SURESI)
        Assert.True(okunan.HER_KAPANISTA_YEDEKLE)
        ' The copies are the entries of the paper page's list; an empty list saves one copy.
        Assert.Equal(1L, okunan.FATURALAR_KOPYASAYISI)
        Assert.Equal("/tmp/yedekler", ElleFen.SelectionLoader.cancelCache)
    End Sub

    ''' <summary>
    ''' The window's Load stops at a hidden query before it hands the program's settings to AYARLAR_GOSTER
    ''' (AYARLAR.YukleKaydet.vb:46), so the test makes that call as Load does.
    ''' </summary>
    <Fact>
    Public Sub TheSettingsWindowShowsTheStoredSettings()
        TestDatabase.UseTestDatabase()
        ElleFen.SelectionLoader.dog.AYARLAR_OKU()
        TestDatabase.Query("UPDATE AYARLAR SET STOK_EAN8_ILK3_HANE = '869', WINDOWS_ILE_SATIS_BASLA = 'True', HARICI_OPSIYONEL_MESAJ_1 = 'Tesekkurler'")
        ElleFen.SelectionLoader.dog.AYARLAR_OKU()
        Dim pencere As TorvoRio.AYARLAR = Global.My.MyProject.Forms.AYARLAR
        ElleFen.SelectionLoader.dog.AYARLAR_GOSTER()
        Assert.Equal("869", pencere.StokSeceneklerKodlar.TextBox1_EAN8_Client_Prefix.Text)
        Assert.True(pencere.WindowsBaslangici.CheckBox2_satis_ekrani.Checked)
        Assert.Equal("Tesekkurler", pencere.Harici.TextBox3.Text)
        pencere.Dispose()
    End Sub

    <Fact>
    Public Sub AUserIsSavedWithTheRightsTickedAndTheProgramReadsThem()
        TestDatabase.UseTestDatabase()
        Dim ad As String = "K" & Now.Ticks
        Dim hesaplar As New TorvoRio.KULLANICI_HESAPLARI
        DialogsShown(Sub() hesaplar.Show(), hesaplar)
        Handle(hesaplar, "BTN_EKLE_Click")
        hesaplar.Text_KullaniciAdi.Text = ad
        hesaplar.Text_KullaniciSifre.Text = "gizli"
        hesaplar.STOK_EKRANI.Checked = True
        hesaplar.KASA_VARSAYILAN_YAPMA.Checked = True
        Handle(hesaplar, "Button_Kaydet_Click")
        hesaplar.Dispose()
        Dim satir As DataRow = TestDatabase.Query("SELECT ID, KULLANICI_SIFRE FROM KULLANICILAR WHERE KULLANICI_ADI = @p0", ad).Rows(0)
        Assert.Equal("gizli", satir("KULLANICI_SIFRE"))
        Dim yetki As New TorvoRio.Class_KullaniciYetki
        yetki.YETKILERI_YUKLE(CLng(satir("ID")))
        Assert.True(yetki.STOK_EKRANI)
        Assert.True(yetki.KASA_VARSAYILAN_YAPMA)
        Assert.False(yetki.CARI_EKRANI)
    End Sub

    ''' <summary>
    ''' The bank carry's given INSERT cannot run (13 columns, 16 values), so no active account may hold a
    ''' balance here (README).
    ''' </summary>
    <Fact>
    Public Sub TheYearEndCarriesActiveBalancesAndLeavesPassiveAndZeroCards()
        TestDatabase.UseTestDatabase()
        Dim kod As String = "YS" & Now.Ticks
        Dim no As Integer = CInt(Now.Ticks Mod 1000000000)
        ElleFen.SelectionLoader.nextİd = CStr(no)
        TestDatabase.Query("UPDATE KASABANKA SET KULLANIMDA = 0 WHERE TOPLAM_YATIRILAN <> TOPLAM_CEKILEN")
        TestDatabase.Query("INSERT INTO CARI (KODU, UNVANI, BORC, ALACAK, DURUMU) VALUES (@p0, 'A', 100, 30, 1)", kod)
        TestDatabase.Query("INSERT INTO CARI (KODU, UNVANI, BORC, ALACAK, DURUMU) VALUES (@p0, 'P', 100, 30, 0)", kod & "P")
        TestDatabase.Query("INSERT INTO CARI (KODU, UNVANI, BORC, ALACAK, DURUMU) VALUES (@p0, 'S', 40, 40, 1)", kod & "S")
        TestDatabase.Query("INSERT INTO KASA (ID, KODU, KASA_ADI, GIREN, CIKAN, DURUMU) VALUES (@p0, @p1, 'K', 500, 700, 1)", no, kod)
        TestDatabase.Query("INSERT INTO TIGER3STOK (KODU, ADI, GRUP, MIKTAR, ALIS_FIYATI, STOK_DURUM) VALUES (@p0, 'S', 'G', 5, 2, 1)", kod)
        TestDatabase.Query("INSERT INTO TIGER3STOK (KODU, ADI, GRUP, MIKTAR, ALIS_FIYATI, STOK_DURUM) VALUES (@p0, 'S', 'G', 5, 2, 0)", kod & "P")
        Assert.Equal(1, New TorvoRio.Class_Firma().YIL_DEVRI(1, "2023", "2024"))
        Dim cari As DataTable = TestDatabase.Query("SELECT BORC_TUTAR, ALACAK_TUTAR FROM CARI_HAREKET WHERE CARI_KODU STARTING WITH @p0", kod)
        Assert.Equal(1, cari.Rows.Count)
        Assert.Equal(70D, CDec(cari.Rows(0)("BORC_TUTAR")))
        Assert.Equal(0D, CDec(cari.Rows(0)("ALACAK_TUTAR")))
        Dim kasa As DataRow = TestDatabase.Query("SELECT GIREN, CIKAN FROM KASA_HAREKET WHERE KASA_KODU = @p0", kod).Rows(0)
        Assert.Equal(0D, CDec(kasa("GIREN")))
        Assert.Equal(200D, CDec(kasa("CIKAN")))
        Dim stok As DataTable = TestDatabase.Query("SELECT GIRENMIKTAR FROM TIGER3STOKHAREKET WHERE STOK_KODU STARTING WITH @p0", kod)
        Assert.Equal(1, stok.Rows.Count)
        Assert.Equal(5D, CDec(stok.Rows(0)(0)))
    End Sub

    ''' <summary>
    ''' The backup's file name is joined from hidden parts, so no backup file comes of it (README); what
    ''' the code does for real before that is choose the folder.
    ''' </summary>
    <Fact>
    Public Sub WithoutTheSettingsFolderTheBackupGoesToAFolderOfTheCompanyBesideTheProgram()
        TestDatabase.UseTestDatabase()
        ElleFen.SelectionLoader.cancelCache = "/tmp/yok" & Now.Ticks
        ElleFen.SelectionLoader.dmw = "yedek" & Now.Ticks
        Dim klasor As String = Application.StartupPath & ElleFen.SelectionLoader.dmw
        Dim yedek As New TorvoRio.Class_Yedekleme
        Dim bitti As Boolean
        AddHandler yedek.BG_YEDEKLE.RunWorkerCompleted, Sub() bitti = True
        DialogsShown(Sub()
                         yedek.YEDEKLE()
                         Do Until bitti
                             Application.DoEvents()
                         Loop
                     End Sub)
        ' The failed backup ends the program (Application.Exit) from its worker; the quits that it posts
        ' are taken here, not by the next test's dialog.
        Dim bis As Date = Now.AddSeconds(1)
        Do Until Now > bis
            Application.DoEvents()
        Loop
        Assert.True(IO.Directory.Exists(klasor))
        Assert.Equal(klasor, ElleFen.SelectionLoader.cancelCache)
        IO.Directory.Delete(klasor)
    End Sub

    <Fact>
    Public Sub TheReportFilesAreDownloadedAndANewerVersionReplacesTheOldOne()
        Dim sunucu As String = IO.Path.Combine(IO.Path.GetTempPath(), "frx" & Now.Ticks)
        Dim ad As String = "T" & Now.Ticks
        IO.Directory.CreateDirectory(IO.Path.Combine(sunucu, "REPORT"))
        IO.File.WriteAllText(IO.Path.Combine(sunucu, "REPORT", "FRX_LISTESI.TXT"), ad & "!2" & vbLf & ad & "Y!1" & vbLf)
        IO.File.WriteAllText(IO.Path.Combine(sunucu, "REPORT", ad & ".FRX"), "<Report ReportInfo.Version=""2""/>")
        IO.File.WriteAllText(IO.Path.Combine(sunucu, "REPORT", ad & "Y.FRX"), "<Report ReportInfo.Version=""1""/>")
        Dim yerel As String = TorvoRio.Rapor_Klasoru()
        IO.Directory.CreateDirectory(yerel)
        IO.File.WriteAllText(yerel & ad & ".FRX", "<Report ReportInfo.Version=""1""/>")
        ElleFen.SelectionLoader.dnv.SUNUCU = New Uri(sunucu).AbsoluteUri
        Call New TorvoRio.FRX_DOSYA_KONTROL().FRX_DOSYA_INDIR()
        Assert.Contains("""2""", IO.File.ReadAllText(yerel & ad & ".FRX"))
        Assert.True(IO.File.Exists(yerel & ad & "Y.FRX"))
        For Each dosya As String In IO.Directory.GetFiles(yerel, ad & "*", IO.SearchOption.AllDirectories)
            IO.File.Delete(dosya)
        Next
        IO.Directory.Delete(sunucu, True)
    End Sub

    <Fact>
    Public Sub AReportMissingOnTheServerIsSkippedAndTheNextOneIsStillDownloaded()
        Dim sunucu As String = IO.Path.Combine(IO.Path.GetTempPath(), "frx" & Now.Ticks)
        Dim ad As String = "T" & Now.Ticks
        IO.Directory.CreateDirectory(IO.Path.Combine(sunucu, "REPORT"))
        IO.File.WriteAllText(IO.Path.Combine(sunucu, "REPORT", "FRX_LISTESI.TXT"), ad & "X!1" & vbLf & ad & "!1" & vbLf)
        IO.File.WriteAllText(IO.Path.Combine(sunucu, "REPORT", ad & ".FRX"), "<Report ReportInfo.Version=""1""/>")
        Dim yerel As String = TorvoRio.Rapor_Klasoru()
        ElleFen.SelectionLoader.dnv.SUNUCU = New Uri(sunucu).AbsoluteUri
        Call New TorvoRio.FRX_DOSYA_KONTROL().FRX_DOSYA_INDIR()
        Assert.False(IO.File.Exists(yerel & ad & "X.FRX"))
        Assert.True(IO.File.Exists(yerel & ad & ".FRX"))
        For Each dosya As String In IO.Directory.GetFiles(yerel, ad & "*", IO.SearchOption.AllDirectories)
            IO.File.Delete(dosya)
        Next
        IO.Directory.Delete(sunucu, True)
    End Sub

    <Fact>
    Public Sub WithoutALicenceTheTrialCheckStopsUseAndTheLicenceWindowAsksForOne()
        TestDatabase.UseTestDatabase()
        TestDatabase.Query("DELETE FROM DOGRULAMA")
        Assert.True(New TorvoRio.Class_Log().LOG_KONTROL())
        Dim lisans As New TorvoRio.LISANSLAMA
        DialogsShown(Sub() lisans.Show(), lisans)
        Assert.True(lisans.BTN_STANDART_OK.Visible)
        Assert.Equal("", lisans.TEXT_STANDART_LISANSNO.Text)
        Assert.True(lisans.TEXT_STANDART_LISANSNO.Enabled)
        lisans.Dispose()
    End Sub

End Class
