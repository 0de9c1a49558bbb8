Imports System.Reflection

''' <summary>
''' The start: the splash is the program's first window, and the login lets a user in on the right
''' password only.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheSplashIsTheProgramsFirstWindow()
        Dim appType As Type = GetType(TorvoRio.ANA).Assembly.GetType("My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Assert.IsType(Of TorvoRio.BASLA)(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing))
    End Sub

    ''' <summary>
    ''' The login reads the company numbers from KULLANICI_ADMIN.txt; a missing file is made again with
    ''' three zeros, whatever an earlier read left behind.
    ''' </summary>
    <Fact>
    Public Sub AMissingCompanyFileIsMadeAgainWithThreeZeros()
        Dim dosya As String = System.Windows.Forms.Application.StartupPath & "\KULLANICI_ADMIN.txt"
        ElleFen.OturumBilgileri.FirmaID = 5
        ElleFen.FirmaListesi.FirmaKaydet()
        IO.File.Delete(dosya)
        TorvoRio.GET_CONFIG_VARIABLES()
        Assert.Equal(0L, ElleFen.OturumBilgileri.FirmaID)
        Assert.Equal({"0", "0", "0"}, IO.File.ReadAllLines(dosya))
    End Sub

    Private Shared Function LoginForm(ByVal user As String) As TorvoRio.GIRIS
        TestDatabase.UseTestDatabase()
        TestDatabase.Query("DELETE FROM KULLANICILAR")
        TestDatabase.Query("DELETE FROM CALISMA_YILLARI")
        TestDatabase.Query("DELETE FROM FIRMALAR")
        TestDatabase.Query("INSERT INTO FIRMALAR (ID, FIRMA_ADI, FIRMA_UNVANI, FIRMA_ADRESI, FIRMA_ILCESI, FIRMA_ILI, FIRMA_TELEFONU, FIRMA_FAKSI, FIRMA_VERGI_DAIRESI, FIRMA_VERGI_NO, FIRMA_LISANS) VALUES (1, @p0, @p0, @p0, @p0, @p0, @p0, @p0, @p0, @p0, @p1)", "Test", "")
        TestDatabase.Query("INSERT INTO CALISMA_YILLARI (FIRMA_ID, YIL) VALUES (1, @p0)", CStr(Now.Year))
        TestDatabase.Query("INSERT INTO KULLANICILAR (KULLANICI_ADI, KULLANICI_ADI_SOYADI, KULLANICI_SIFRE, FIRMA_ID, CALISMA_YILI, YONETICI, STOK_EKRANI) VALUES (@p0, @p0, @p1, 1, @p2, 1, 1)", user, "gizli", CStr(Now.Year))
        Dim giris As New TorvoRio.GIRIS
        DialogsShown(Sub() giris.Show(), giris)
        giris.COMBO_KULLANICI.Text = user
        Return giris
    End Function

    <Fact>
    Public Sub AWrongPasswordKeepsTheUserOut()
        Dim giris As TorvoRio.GIRIS = LoginForm("deneme1")
        giris.TEXT_SIFRE.Text = "yanlis"
        Assert.Equal(1, DialogsShown(Sub() Handle(giris, "BTN_OK_Click"), giris))
        Assert.False(TorvoRio.GIRIS_YAPILDI)
        giris.Dispose()
    End Sub

    ''' <summary>
    ''' The right password gets past the check and loads the user's rights; the login then stops in
    ''' the list-layout loader, whose query the first commit holds empty.
    ''' </summary>
    <Fact>
    Public Sub TheRightPasswordLoadsTheUsersRights()
        Dim giris As TorvoRio.GIRIS = LoginForm("deneme2")
        ElleFen.SelectionLoader.dof.STOK_EKRANI = False
        giris.TEXT_SIFRE.Text = "gizli"
        DialogsShown(Sub() Record.Exception(Sub() Handle(giris, "BTN_OK_Click")), giris)
        Assert.True(ElleFen.SelectionLoader.dof.STOK_EKRANI)
        giris.Dispose()
    End Sub

End Class
