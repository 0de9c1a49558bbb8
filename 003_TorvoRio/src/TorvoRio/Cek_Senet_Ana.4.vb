Imports FirebirdSql.Data.FirebirdClient


Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Dim conn As Class1
    Dim Gbaslik As String
    Dim Gicerik As String
    Dim clsSenet As Cls_CekSenet

    'Izinler

    ''' <summary>
    ''' The same confirmation is shown for EVET and HAYIR. Any other state moves Panel_Ekle and sets
    ''' ISLEM to Kayit. DurumKontrol runs a second time when the first result is not EVET.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.EventArgs)
        If DurumKontrol() = ENUMLAR.EVET Then
            Dim sonuc As MsgBoxResult = MsgBox("Çek/Senet ekleme işlemi sırasında değişen değerlerinizi kanalızasyonu önlemek için iptal etmiş oluyorsunuz ve evrak seçim aşamasına geçiyorsunuz. Onaylıyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MESAJ_BASLIGI)
        ElseIf DurumKontrol() = ENUMLAR.HAYIR Then
            Dim sonuc As MsgBoxResult = MsgBox("Çek/Senet ekleme işlemi sırasında değişen değerlerinizi kanalızasyonu önlemek için iptal etmiş oluyorsunuz ve evrak seçim aşamasına geçiyorsunuz. Onaylıyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MESAJ_BASLIGI)
        Else
            ' The Y offset works out to minus the panel height. For example, Tarih_Text 20 and
            ' Panel_Ekle 100 give 20 - 100 - 20 = -120 + 20 = -100.
            BoyutlandirKontrolTasi(Panel_Ekle, Tarih_Text, New Point(0, Tarih_Text.Height - Panel_Ekle.Height - Tarih_Text.Height))
            ISLEM = MessageBtn.Kayit
        End If
    End Sub

    ''' <summary>
    ''' These four handlers differ only in the ISLEM value. ISLEM is set before the confirmation so
    ''' that MesajOnayla sees the chosen operation.
    ''' </summary>
    Private Sub ClearContext(ByVal sender As Object, ByVal e As System.EventArgs)
        ISLEM = MessageBtn.Sil
        CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(Kont_ArabaSatis.CekSenet_CLSKONTROL, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(Kont_ArabaSatis.CekSenet_CLSKONTROL)
    End Sub

    Private Sub BuildActivator(ByVal sender As Object, ByVal e As System.EventArgs)
        ISLEM = MessageBtn.Guncelleme
        CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(Kont_ArabaSatis.CekSenet_CLSKONTROL, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(Kont_ArabaSatis.CekSenet_CLSKONTROL)
    End Sub

    Private Sub DisableSolution(ByVal sender As Object, ByVal e As System.EventArgs)
        ISLEM = MessageBtn.Degistir
        CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(Kont_ArabaSatis.CekSenet_CLSKONTROL, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(Kont_ArabaSatis.CekSenet_CLSKONTROL)
    End Sub

    Private Sub AddPage(ByVal sender As Object, ByVal e As System.EventArgs)
        ISLEM = MessageBtn.Yeni
        CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
        SecimKontrolTemizleGizle(Kont_ArabaSatis.CekSenet_CLSKONTROL, EnumKayitTuru.MUSTERI)
        Dim response As Windows.Forms.DialogResult = MesajOnayla(Kont_ArabaSatis.CekSenet_CLSKONTROL)
    End Sub

    ''' <summary>
    ''' The shared search, selection and sort state is cleared on every close reason. Only
    ''' UserClosing saves the form and grid settings. Reasons other than None and UserClosing skip
    ''' FormKapa.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Degiskenler.CEKSENET_LISTESI_ARAMA___DEGER.Clear()
        Degiskenler.CEKSENET_SECILEN_CEKSENET_ID = 0
        Degiskenler.CEKSENET_LISTESI_ARAMA___SORGU.Clear()
        Degiskenler.CEKSENET_LISTESI_SIRALAMA = ""
        Dim sonuc As CloseReason = e.CloseReason
        Select Case sonuc
            Case Windows.Forms.CloseReason.None
                FormKapa(Me, True)
            Case Windows.Forms.CloseReason.UserClosing
                frmMain.FormAyarlariKaydet(Me)
                frmMain.GridAyarlariKaydet(Me, CekSenet_DataGridView)
                FormKapa(Me, False)
        End Select
    End Sub

    ''' <summary>
    ''' Each key is tested separately, so one press can match more than one If. F2 and Escape do the
    ''' same thing.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F1 Then
            FormKapa(Me, True)
        End If
        If e.KeyCode = Keys.F2 Or e.KeyCode = Keys.Escape Then
            MODUL_KULLANICI(MusteriAdi_TextEditor)
        End If
        If e.KeyCode = Keys.F3 Then
            MODUL_KULLANICI(Kontrol_Kur)
        End If
        ' = binds tighter than And, so this needs Control held together with F5. F5 alone does
        ' nothing.
        If e.Control And e.KeyCode = Keys.F5 Then
            MODUL_KULLANICI(MenuButton_Guncelle)
        End If
        If e.KeyCode = Keys.F6 Then
            MODUL_KULLANICI(TxtEditChrome3)
        End If
        If e.KeyCode = Keys.F7 Then
            MODUL_KULLANICI(Tarih_Text)
        End If
        If e.KeyCode = Keys.F8 Then
            MODUL_KULLANICI(KontrolEt)
        End If
        If e.KeyCode = Keys.F9 Then
            MODUL_KULLANICI(Kayit)
        End If
        If e.KeyCode = Keys.F10 Then
            MODUL_KULLANICI(Sil)
        End If
    End Sub

    Private Sub ResolveMenu(ByVal sender As Object, ByVal e As System.EventArgs)
        FORM_SATIRININ_ON_TASIMA(Me, True)
        frmMain.FormAyarlariYukle(Me)
        frmMain.GridAyarlariYukle(CekSenet_DataGridView)

        ' The permission is applied only on the first load. The flag is then set so later loads
        ' skip it.
        If CEK_SENET_GUNCELLE_IZIN = False Then
            ArabaSatisGuncelleIzin(Kont_ArabaSatis.CekSenet_CLSKONTROL, CEK_SENET_GUNCELLE_IZIN)
            CEK_SENET_GUNCELLE_IZIN = True
        End If

        ' Gbaslik and Gicerik hold the range bounds as culture-formatted text. AddMonths clamps to
        ' the month end, so the 31st becomes the last day of a shorter previous month.
        Gbaslik = CStr(Now.AddMonths(-1))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, Gbaslik)
        ' This is set between the two listings, so only the second listing runs after it is in
        ' place.
        Secimler.CEKSENET___CEK_HAREKET_SECILEN_SIRALAMA = Class_Query.CEK_SENET_HAREKETLER_SIRALAMA.DEVIR_SIRALAMA

        conn.CekSenetListele(Kont_CekSenetCikis, Gbaslik)
        ToplamlariHesapla()
    End Sub

    Private Sub SplitMemory(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now)
        Gicerik = CStr(Now)
        ' The listing is driven by the clicked item's Tag. Gbaslik and Gicerik only record the
        ' range bounds.
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub DisposeOptions(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now.AddDays(-1))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub JoinToolbox(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now.AddDays(-7))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub CleanClient(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now.AddMonths(-1))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub ShowDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now.AddMonths(-3))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub ExtractCommand(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now.AddMonths(-6))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub SaveSymbol(ByVal sender As Object, ByVal e As System.EventArgs)
        Gbaslik = CStr(Now.AddYears(-1))
        Gicerik = CStr(Now)
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub AddToolbar(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Here Gbaslik and Gicerik hold message text, not dates.
        Gbaslik = "Paranızın banka adını seçiniz."
        Gicerik = "Yeni bir banka kaydı oluşturmak için Banka Ekle butonuna basarak tüm banka bilgileri sistemden alınabilmesi mümkün olur."
        conn.CekSenetListele(Kont_CekSenetGiris, CStr(sender.Tag))
        ToplamlariHesapla()
    End Sub

    Private Sub TestPackage(ByVal sender As Object, ByVal e As System.EventArgs)
        ToplamlariHesapla()
        ' Totals are recalculated before focus moves, and then all text is selected so typing
        ' replaces it.
        Dim val As Boolean = RichTextBox_Tanimlama.Focus()
        RichTextBox_Tanimlama.SelectAll()
    End Sub

    Private Sub AttachSolution(ByVal sender As Object, ByVal e As System.EventArgs)
        ' X is the combo width minus the control width, for example 200 - 150 = 50. Y is the combo
        ' height.
        BoyutlandirKontrolTasi(Kont_ArabaSatis.CekSenet_CLSKONTROL, Kont_Cek_Senet_Sc.Kont_CS_Bilgi.CmbEditBankaAdi, New Point(Kont_Cek_Senet_Sc.Kont_CS_Bilgi.CmbEditBankaAdi.Size.Width - Kont_ArabaSatis.CekSenet_CLSKONTROL.Size.Width, Kont_Cek_Senet_Sc.Kont_CS_Bilgi.CmbEditBankaAdi.Size.Height))
    End Sub

    Private Sub AddDeployment(ByVal sender As Object, ByVal e As System.EventArgs)
        ' These guards stop on an empty grid, an empty selection or a first cell with no value
        ' before any query runs.
        If CekSenet_DataGridView.Rows.Count = 0 Then Exit Sub

        If CekSenet_DataGridView.SelectedCells.Count = 0 Then Exit Sub

        If CekSenet_DataGridView.SelectedCells(0).Value = Nothing Then Exit Sub

        ' While the virtual-document picture is visible, only the warning appears and no record is
        ' opened.
        If PictureBox_SanalEvrak.Visible = True Then
            Dim sonuc As MsgBoxResult = MsgBox("Sanal bir evrak seçilmiş ve ekleme tuşuna basılmış. Evrak eklenecek olursa bu seçim iptal olacaktır. Eklemek istiyor musunuz?", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            Dim tur As String = ""
            Dim Data As DataSet = New DataSet
            If MesajGosterKullanici("Resmi eklemeden önce sisteme kayıtlı bir resmi algılamak için var olan resimleri tarayınız. Var olan resimleri dikkate almak isteyip istemediğinizi seçin.", CStr(CekSenet_DataGridView.SelectedCells(0).Value), "Çek/Senet") Then
                ' The ID is formatted with the invariant culture so no group separators enter the
                ' SQL. CLng throws if the cell is not numeric.
                Data = VeriSetiGetir("SELECT CEK_SENET_TURU FROM CEK_SENET WHERE CEK_SENET_ID = " & CLng(CekSenet_DataGridView.SelectedCells(0).Value).ToString(Globalization.CultureInfo.InvariantCulture))
                ' When no record matches the ID, a message is shown and nothing is opened.
                If Data.Tables(0).Rows.Count = 0 Then
                    Dim sonuc As MsgBoxResult = MsgBox("Seçilen kayıt bulunamadı.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                    Exit Sub
                End If
                tur = CStr(Data.Tables(0).Rows(0)("CEK_SENET_TURU"))
            Else
                ' This branch reads the ID from the second selected cell, so it needs at least two
                ' selected cells. With only one, the index is out of range.
                Data = VeriSetiGetir("SELECT CEK_SENET_TURU FROM CEK_SENET WHERE CEK_SENET_ID = " & CLng(CekSenet_DataGridView.SelectedCells(1).Value).ToString(Globalization.CultureInfo.InvariantCulture))
                If Data.Tables(0).Rows.Count = 0 Then
                    Dim sonuc As MsgBoxResult = MsgBox("Seçilen kayıt bulunamadı.", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
                    Exit Sub
                End If
                tur = CStr(Data.Tables(0).Rows(0)("CEK_SENET_TURU"))
            End If

            ' Every known type opens the record by the first cell's value through CInt. Any other
            ' type string only shows a message.
            Select Case tur
                Case "RESMI_SENET"
                    CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.RESMI_SENET
                    clsSenet.CekSenetAc(CInt(CekSenet_DataGridView.SelectedCells(0).Value), CEKSENET_EKLEME_TIPI)
                Case "GONER_SENET"
                    CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.GONER_SENET
                    clsSenet.CekSenetAc(CInt(CekSenet_DataGridView.SelectedCells(0).Value), CEKSENET_EKLEME_TIPI)
                Case "ARABA_SATIS"
                    CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.ARABA_SATIS
                    clsSenet.CekSenetAc(CInt(CekSenet_DataGridView.SelectedCells(0).Value), CEKSENET_EKLEME_TIPI)
                Case "CARI_HESAP"
                    CEKSENET_EKLEME_TIPI = Cls_CekSenet.Cek_Senet_Ekleme_Tipi.CARI_HESAP
                    clsSenet.CekSenetAc(CInt(CekSenet_DataGridView.SelectedCells(0).Value), CEKSENET_EKLEME_TIPI)
                Case Else
                    Dim sonuc As MsgBoxResult = MsgBox("Çek/Senet türü tanınmadı.", MsgBoxStyle.Exclamation, "Çek/Senet")
                    Exit Sub
            End Select
        End If
    End Sub


End Class
End Namespace
