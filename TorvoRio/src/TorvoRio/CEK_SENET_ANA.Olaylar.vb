' Event handlers for the form that lists Çek/Senet records in DGV_CEKSENET. On load it restores
' the saved form and grid layout and lists records. The period menu items relist the grid and
' recompute totals. The add, delete, refresh and reset actions set the shared ISLEM mode before
' asking for confirmation. The view action reads the selected record's CEK_SENET_TURU from the
' CEK_SENET table and opens it with the matching type. Closing clears search and sort state held
' in ElleFen.SelectionLoader.dpi and, when the user closes the form, saves the layout.
Imports FirebirdSql.Data.FirebirdClient


Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Dim conn As Class1
    ''' <summary>
    ''' Start of the chosen listing period as text formatted in the current culture. The
    ''' all-movements handler puts message text here instead of a date.
    ''' </summary>
    Dim Gbaslik As String
    ''' <summary>
    ''' End of the listing period; every period handler sets it to the current time as text.
    ''' </summary>
    Dim Gicerik As String
    Dim clsSenet As Cls_CekSenet

    'Izinler

    ''' <summary>
    ''' The same confirmation is shown for EVET and HAYIR; yes cancels the open entry (ISLEM back to
    ''' Kayit) and runs the click again, so it goes on as with no entry. Any other state moves
    ''' Panel_Ekle and sets ISLEM to Kayit. DurumKontrol runs a second time when the first result is
    ''' not EVET.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuButton_FaturaEkle.Click
        If DurumKontrol() = ENUMLAR.EVET Then
            Dim sonuc As MsgBoxResult = MsgBox("Çek/Senet ekleme işlemi sırasında değişen değerlerinizi kanalızasyonu önlemek için iptal etmiş oluyorsunuz ve evrak seçim aşamasına geçiyorsunuz. Onaylıyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MESAJ_BASLIGI)
            ' Answering No leaves ISLEM and the panel position unchanged.
            If sonuc = MsgBoxResult.Yes Then ISLEM = MessageBtn.Kayit : SplitMenu(sender, e)
        ElseIf DurumKontrol() = ENUMLAR.HAYIR Then
            Dim sonuc As MsgBoxResult = MsgBox("Çek/Senet ekleme işlemi sırasında değişen değerlerinizi kanalızasyonu önlemek için iptal etmiş oluyorsunuz ve evrak seçim aşamasına geçiyorsunuz. Onaylıyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MESAJ_BASLIGI)
            If sonuc = MsgBoxResult.Yes Then ISLEM = MessageBtn.Kayit : SplitMenu(sender, e)
        Else
            ' The offset reduces to minus the panel height. With a 30-pixel button and a 120-pixel
            ' panel it is 30 - 120 - 30, giving (0, -120).
            BoyutlandirKontrolTasi(Panel1, Button_IslemYap, New Point(0, Button_IslemYap.Height - Panel1.Height - Button_IslemYap.Height))
            ISLEM = MessageBtn.Kayit
        End If
    End Sub

    ''' <summary>
    ''' The four action handlers below share one shape and differ only in the ISLEM value. ISLEM is
    ''' set first, so MesajOnayla and anything it calls sees the new mode. Each handler then resets
    ''' the entry type to RESMI_SENET and clears the grid selection before confirming.
    ''' </summary>
    Private Sub ClearContext(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sil.Click, MenuButton_IptalSil.Click
        ISLEM = MessageBtn.Sil
        ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(DGV_CEKSENET, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(DGV_CEKSENET)
    End Sub

    Private Sub BuildActivator(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuButton_Yenile.Click
        ISLEM = MessageBtn.Guncelleme
        ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(DGV_CEKSENET, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(DGV_CEKSENET)
    End Sub

    Private Sub DisableSolution(ByVal sender As Object, ByVal e As System.EventArgs) Handles SıfırlaToolStripMenuItem.Click
        ISLEM = MessageBtn.Degistir
        ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(DGV_CEKSENET, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(DGV_CEKSENET)
    End Sub

    Private Sub AddPage(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Ekle.Click
        ISLEM = MessageBtn.Yeni
        ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(DGV_CEKSENET, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(DGV_CEKSENET)
    End Sub

    ''' <summary>
    ''' The search, sort and selected-id fields are cleared before the close reason is checked, so
    ''' they are reset whatever the reason is.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ElleFen.SelectionLoader.dpi.CEKSENET_LISTESI_ARAMA___DEGER.Clear()
        ElleFen.SelectionLoader.dpi.CEKSENET_SECILEN_CEKSENET_ID = 0
        ElleFen.SelectionLoader.dpi.CEKSENET_LISTESI_ARAMA___SORGU.Clear()
        ElleFen.SelectionLoader.dpi.CEKSENET_LISTESI_SIRALAMA = ""
        Dim sonuc As CloseReason = e.CloseReason
        Select Case sonuc
            ' A close with no reason given calls FormKapa with True and does not save the layout.
            Case Windows.Forms.CloseReason.None
                FormKapa(Me, True)
            ' When the user closes the form, the form and grid layout are saved before FormKapa
            ' runs with False. Other close reasons, such as a shutdown or an application exit,
            ' only get the clearing above.
            Case Windows.Forms.CloseReason.UserClosing
                ANA.FormAyarlariKaydet(Me)
                ANA.GridAyarlariKaydet(Me, DGV_CEKSENET)
                FormKapa(Me, False)
        End Select
    End Sub

    ''' <summary>
    ''' Each key is tested on its own with no early return. F2 and Escape both go to TEXT1.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            FormKapa(Me, True)
        End If
        If e.KeyCode = Keys.F2 Or e.KeyCode = Keys.Escape Then
            MODUL_KULLANICI(TEXT1)
        End If
        If e.KeyCode = Keys.F3 Then
            MODUL_KULLANICI(BTN_SORGULA)
        End If
        ' In VB, = binds tighter than And, so this reads as Control held And the key is F5. F5
        ' pressed alone does nothing here.
        If e.Control And e.KeyCode = Keys.F5 Then
            MODUL_KULLANICI(MenuButton_Yenile)
        End If
        If e.KeyCode = Keys.F6 Then
            MODUL_KULLANICI(Button_DetayliAra)
        End If
        If e.KeyCode = Keys.F7 Then
            MODUL_KULLANICI(Button_IslemYap)
        End If
        If e.KeyCode = Keys.F8 Then
            MODUL_KULLANICI(Button_Goster)
        End If
        If e.KeyCode = Keys.F9 Then
            MODUL_KULLANICI(Button_Ekle)
        End If
        If e.KeyCode = Keys.F10 Then
            MODUL_KULLANICI(Button_Sil)
        End If
    End Sub

    Private Sub ResolveMenu(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FORM_SATIRININ_ON_TASIMA(Me, True)
        ANA.FormAyarlariYukle(Me)
        ANA.GridAyarlariYukle(DGV_CEKSENET)

        ' ArabaSatisGuncelleIzin runs only while the flag is False, and the flag is then set to
        ' True. On later loads the call is skipped until something sets the flag back to False.
        If CEK_SENET_GUNCELLE_IZIN = False Then
            ArabaSatisGuncelleIzin(DGV_CEKSENET, CEK_SENET_GUNCELLE_IZIN)
            CEK_SENET_GUNCELLE_IZIN = True
        End If

        ' AddMonths keeps the day of the month when it can. When it can't, it uses the last valid
        ' day: the 31st goes back to the 30th when the previous month has 30 days.
        Gbaslik = CStr(Now.AddMonths(-1))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, Gbaslik)
        ' The grid is listed a second time after this sort setting is assigned, so that second
        ' listing runs with DEVIR_SIRALAMA in place.
        ElleFen.SelectionLoader.dpb.CEKSENET___CEK_HAREKET_SECILEN_SIRALAMA = Class_Query.CEK_SENET_HAREKETLER_SIRALAMA.DEVIR_SIRALAMA

        MyLang.CekSenetListele(DGV_CEKSENET, Gbaslik)
        ToplamlariHesapla()
    End Sub

    ''' <summary>
    ''' The period handlers below set Gbaslik and Gicerik to a window ending now, then list using
    ''' the clicked menu item's Tag. The Tag is read late-bound from sender. Totals are then
    ''' recomputed so they match the new rows.
    ''' </summary>
    Private Sub SplitMemory(ByVal sender As Object, ByVal e As System.EventArgs) Handles BugünküHareketlerToolStripMenuItem.Click
        Gbaslik = CStr(Now)
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub DisposeOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles SonİkiHaftadakiHareketlerToolStripMenuItem.Click
        ' Sets the start one day back.
        Gbaslik = CStr(Now.AddDays(-1))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub JoinToolbox(ByVal sender As Object, ByVal e As System.EventArgs) Handles SonBirHaftadakiHareketlerToolStripMenuItem.Click
        Gbaslik = CStr(Now.AddDays(-7))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub CleanClient(ByVal sender As Object, ByVal e As System.EventArgs) Handles SonBirAydakiHareketlerToolStripMenuItem.Click
        Gbaslik = CStr(Now.AddMonths(-1))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub ShowDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles SonÜçAydakiHareketlerToolStripMenuItem.Click
        Gbaslik = CStr(Now.AddMonths(-3))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub ExtractCommand(ByVal sender As Object, ByVal e As System.EventArgs) Handles SonAltıAydakiHareketlerToolStripMenuItem.Click
        Gbaslik = CStr(Now.AddMonths(-6))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub SaveSymbol(ByVal sender As Object, ByVal e As System.EventArgs) Handles SonBirYıldakiHareketlerToolStripMenuItem.Click
        Gbaslik = CStr(Now.AddYears(-1))
        Gicerik = CStr(Now)
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub AddToolbar(ByVal sender As Object, ByVal e As System.EventArgs) Handles TümHareketlerToolStripMenuItem.Click
        ' Unlike the other period handlers, this stores message texts rather than dates in Gbaslik
        ' and Gicerik.
        Gbaslik = "Paranızın banka adını seçiniz."
        Gicerik = "Yeni bir banka kaydı oluşturmak için Banka Ekle butonuna basarak tüm banka bilgileri sistemden alınabilmesi mümkün olur."
        MyLang.CekSenetListele(DGV_CEKSENET, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    ''' <summary>
    ''' Totals are recalculated first, then TEXT1 takes focus with its text selected so typing
    ''' replaces it.
    ''' </summary>
    Private Sub TestPackage(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT1.DoubleClick
        ToplamlariHesapla()
        Dim val As Boolean = TEXT1.Focus()
        TEXT1.SelectAll()
    End Sub

    Private Sub AttachSolution(ByVal sender As Object, ByVal e As System.EventArgs) Handles TEXT1.SizeChanged
        ' The point is the width difference and TEXT1's height. A 300-wide TEXT1 and a 200-wide
        ' grid give an x of 100.
        BoyutlandirKontrolTasi(DGV_CEKSENET, TEXT1, New Point(TEXT1.Size.Width - DGV_CEKSENET.Size.Width, TEXT1.Size.Height))
    End Sub

    Private Sub AddDeployment(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Goster.Click, MenuButton_Goruntule.Click
        ' Three guards: the grid has no rows, no cell is selected, or the first selected cell
        ' holds no value. In any of these cases nothing is opened.
        If DGV_CEKSENET.Rows.Count = 0 Then Exit Sub

        If DGV_CEKSENET.SelectedCells.Count = 0 Then Exit Sub

        If DGV_CEKSENET.SelectedCells(0).Value = Nothing Then Exit Sub

        ' While the PictureBox_SanalEvrak image is shown, only the message appears and no record
        ' is looked up or opened.
        If PictureBox_SanalEvrak.Visible = True Then
            Dim sonuc As MsgBoxResult = MsgBox("Sanal bir evrak seçilmiş ve ekleme tuşuna basılmış. Evrak eklenecek olursa bu seçim iptal olacaktır. Eklemek istiyor musunuz?", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            Dim tur As String = ""
            Dim Data As DataSet = New DataSet
            ' The user's answer decides which selected cell supplies the id for the lookup. Yes
            ' uses the first selected cell and No uses the second.
            If MesajGosterKullanici("Resmi eklemeden önce sisteme kayıtlı bir resmi algılamak için var olan resimleri tarayınız. Var olan resimleri dikkate almak isteyip istemediğinizi seçin.", CStr(DGV_CEKSENET.SelectedCells(0).Value), "Çek/Senet") Then
                ' The id is converted with CLng and formatted with the invariant culture, so the
                ' number goes into the SQL text as plain digits with no culture-specific grouping.
                Data = ElleFen.SorguDataSet("SELECT CEK_SENET_TURU FROM CEK_SENET WHERE CEK_SENET_ID = " & CLng(DGV_CEKSENET.SelectedCells(0).Value).ToString(Globalization.CultureInfo.InvariantCulture))
                ' When no row matches the id, a message is shown and the handler stops before any
                ' type is chosen.
                If Data.Tables(0).Rows.Count = 0 Then
                    Dim sonuc As MsgBoxResult = MsgBox("Seçilen kayıt bulunamadı.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                    Exit Sub
                End If
                tur = CStr(Data.Tables(0).Rows(0)("CEK_SENET_TURU"))
            Else
                Data = ElleFen.SorguDataSet("SELECT CEK_SENET_TURU FROM CEK_SENET WHERE CEK_SENET_ID = " & CLng(DGV_CEKSENET.SelectedCells(1).Value).ToString(Globalization.CultureInfo.InvariantCulture))
                If Data.Tables(0).Rows.Count = 0 Then
                    Dim sonuc As MsgBoxResult = MsgBox("Seçilen kayıt bulunamadı.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                    Exit Sub
                End If
                tur = CStr(Data.Tables(0).Rows(0)("CEK_SENET_TURU"))
            End If

            ' Each known type string is mapped to the matching Cek_Senet_Ekleme_Tipi value. That
            ' value is stored in the shared nextVersion field and passed on to
            ' CEK_SENET_GORUNTULE, so the field keeps the last opened type afterwards.
            Select Case tur
                Case "RESMI_SENET"
                    ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
                    CekSenet.CEK_SENET_GORUNTULE(CInt(DGV_CEKSENET.SelectedCells(0).Value), ElleFen.SymbolService.nextVersion)
                Case "GONER_SENET"
                    ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.GONER_SENET
                    CekSenet.CEK_SENET_GORUNTULE(CInt(DGV_CEKSENET.SelectedCells(0).Value), ElleFen.SymbolService.nextVersion)
                Case "ARABA_SATIS"
                    ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.ARABA_SATIS
                    CekSenet.CEK_SENET_GORUNTULE(CInt(DGV_CEKSENET.SelectedCells(0).Value), ElleFen.SymbolService.nextVersion)
                Case "CARI_HESAP"
                    ElleFen.SymbolService.nextVersion = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.CARI_HESAP
                    CekSenet.CEK_SENET_GORUNTULE(CInt(DGV_CEKSENET.SelectedCells(0).Value), ElleFen.SymbolService.nextVersion)
                ' An unknown type string shows a message and opens nothing.
                Case Else
                    Dim sonuc As MsgBoxResult = MsgBox("Çek/Senet türü tanınmadı.", MsgBoxStyle.Exclamation, "Çek/Senet")
                    Exit Sub
            End Select
        End If
    End Sub


End Class
End Namespace
