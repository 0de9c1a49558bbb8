Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Namespace TorvoRio
''' <summary>
''' Search form for bank movement records: the user sets criteria, Rapor_Al gathers one query result
''' per filled criterion, narrows them against each other and prints the report.
''' </summary>
Public Class BANKA_HAREKET_DETAYLI_ARA
    Dim BL As New Class1

    ''' <summary>
    ''' This runs only when Form_Load calls it, before the return step, since it has no Handles
    ''' clause. It fills the filter choices, sets the default date range and fills the
    ''' operation-type combo.
    ''' </summary>
    Private Sub Rapor_Sec(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim RaporID As String
        RaporID = TAMAMLANDI_BANKA_HAREKET_DETAYLI

        Fonk_Form_TemelRapor_Parola_Password_Sifre(Me)

        ' Filter rows are selected by the fixed input name and this form's report ID, so the
        ' filter combo lists only entries stored for this report.
        Dim DT_FILTRE As DataSet = Fonk_Database_Tablo_Filtre_Getir(_T_Filtre, " WHERE INPUT_NAME = 'BANKA_H' AND RAPOR_ID='" & RaporID & "'")
        Fonk_Database_Tablo_Filtre_ComboBox_Doldur(Combo_Filtre, DT_FILTRE, "", "", Tamamlandi_Filtre_No)

        Dim XTARIH1 As DateTime
        XTARIH1 = Fonk_01_Ayin_Ilk_Gunu()
        Dim SONGUN_FEB As String = Fonk_Ayin_Son_Gunun_Tarihi_Gun(_Sistem_Kayit_Tarihi)
        ' The day string from Fonk_Ayin_Son_Gunun_Tarihi_Gun is converted to DateTime implicitly,
        ' so text that cannot be parsed as a date throws here.
        Dim XTARIH2 As DateTime = SONGUN_FEB
        DT_TARIH1.Value = XTARIH1
        DT_TARIH2.Value = XTARIH2

        Fonk_Database_Tablo_Degerleri_ComboBox_Doldur(Combo_IslemTuru, _Cmbo_Tamamlandi_Banka_Yatan_Cekilen, "", "Tamamlandi_IslemTuru", "", Tamamlandi_ComboBox_Numarasi, 0)


    End Sub

    ''' <summary>
    ''' Each key is tested separately. F1, F2 and F3 pass the cari, bank or cash button as sender,
    ''' so the keys act like those buttons.
    ''' </summary>
    Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = _KeyCodes.Enter Then
            Temel_SonrakiTusaBas(Me)
        End If

        If e.KeyCode = _KeyCodes.F1 Then
            BankaHareketlerDetayliArama_AraMan(Button_CariSec, e)
        End If

        If e.KeyCode = _KeyCodes.F2 Then
            BankaHareketlerDetayliArama_AraMan(Button_BankaSec, e)
        End If

        If e.KeyCode = _KeyCodes.F3 Then
            BankaHareketlerDetayliArama_AraMan(Button_KasaSec, e)
        End If
    End Sub
    ''' <summary>
    ''' Order matters: the lock starts first, then Rapor_Sec fills the controls, then the return
    ''' step and DONUS action run, and the form is reset last.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kilit_Kontrol_Baslangici(Rapor_Kilit_Kullaniciya_Ait)
        Rapor_Sec(sender, e)


        TemelRapora_Donus_1(Me, REPORT_BANKA_HAREKETLERI_DETAY_LISTESI)
        Fonk_Form_Islemleri(Me, EnumFormAction.DONUS)

        Fonk_All_Form_Ilk_Hale_Getir(sender, e)

    End Sub
    ''' <summary>
    ''' Ends the lock started in Form_Load, using the same key, on every close.
    ''' </summary>
    Private Sub Form_Closing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Kilit_Kontrol_Sonu(Rapor_Kilit_Kullaniciya_Ait)
    End Sub

    ''' <summary>
    ''' Each filled field runs its own query. An empty field leaves its result as the shared
    ''' _Dataset_Bos.
    ''' </summary>
    Private Sub Rapor_Al(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ara.Click
        Dim STR_SQL_F1 As String = ""
        Dim STR_SQL_F2 As String = ""
        Dim STR_SQL_F3 As String = ""
        Dim STR_SQL_F4 As String = ""
        Dim STR_SQL_F5 As String = ""


        Dim SORGULAMA_SONUCU_CARI As DataSet = _Dataset_Bos

        If Combo_Cari.Text <> "" Then
            SORGULAMA_SONUCU_CARI = _Object_Banka_Hareketleri.Get_Select_CariKod(PRM_DB_BULUT, Combo_Cari.Text, STR_SQL_F1)
        End If

        Dim SORGULAMA_SONUCU_BANKA As DataSet = _Dataset_Bos

        If Combo_Banka.Text <> "" Then
            SORGULAMA_SONUCU_BANKA = _Object_Banka_Hareketleri.Get_Select_Banka_Kodu(PRM_DB_BULUT, Combo_Banka.Text, STR_SQL_F2)
        End If


        Dim SORGULAMA_SONUCU_KASA As DataSet = _Dataset_Bos

        If Combo_Kasa.Text <> "" Then
            SORGULAMA_SONUCU_KASA = _Object_Banka_Hareketleri.Get_Select_KasaKodu(PRM_DB_BULUT, Combo_Kasa.Text, STR_SQL_F3)
        End If


        Dim SORGULAMA_SONUCU_IL As DataSet = _Dataset_Bos


        If Text_IslemNo.Text <> "" Then
            SORGULAMA_SONUCU_IL = _Object_Banka_Hareketleri.Get_Select_IslemNo_Like(PRM_DB_BULUT, Text_IslemNo.Text, YOK, STR_SQL_F4)
        End If

        Dim SORGULAMA_SONUCU_ULKE As DataSet = _Dataset_Bos

        ' Only these ReverseIt outputs go into the SQL date clause. The in-memory date filter
        ' below receives the raw control texts.
        Dim TARIH1 As String = ReverseIt(DT_TARIH1.Text)
        Dim TARIH2 As String = ReverseIt(DT_TARIH2.Text)

        Dim NEW_SIRALAMA As String = Fonk_Secili_Rapor_Siralama(Combo_Filtre)

        ' The date clause goes only into STR_SQL_F5, which only the description query receives.
        ' STR_SQL_F1 to F4 are still empty when passed.
        If Fonk_TIKLI_MI(Check_TarihEkle) = E_Var.Var Then
            STR_SQL_F5 = STR_SQL_F5 & STR_AND + STR_TARIH + TARIH1 & "' and " & " '" & TARIH2 & "' "
        End If

        Dim _Degisken As New Class_Banka_Hareketleri

        ' Without description text, SORGULAMA_SONUCU_ULKE stays _Dataset_Bos. The sort order
        ' reaches the query only when the filter combo shows Tamamlandi_Filtre_IslemTuru_Kelime;
        ' otherwise an empty string is passed.
        If Text_Aciklama.Text <> "" Then
            _Degisken.BANKAHR_ACIKLAMA = Text_Aciklama.Text
            If Combo_Filtre.Text = Tamamlandi_Filtre_IslemTuru_Kelime Then
                SORGULAMA_SONUCU_ULKE = _Object_Banka_Hareketleri.Get_Select_Like(PRM_DB_BULUT, _Degisken, NEW_SIRALAMA, STR_SQL_F5)
            Else
                SORGULAMA_SONUCU_ULKE = _Object_Banka_Hareketleri.Get_Select_Like(PRM_DB_BULUT, _Degisken, "", STR_SQL_F5)
            End If

        End If

        Dim XDT_RAPOR As DataSet

        ' The description result is the base. Each following call takes the previous output, so
        ' every step narrows the result of the one before.
        XDT_RAPOR = Fonk_Dataset_Null_Ise_Yeni_Olustur(SORGULAMA_SONUCU_ULKE)
        XDT_RAPOR = Rapor_Kriterlerine_Uygun_Sonuc_Getir(XDT_RAPOR, SORGULAMA_SONUCU_CARI)
        XDT_RAPOR = Rapor_Kriterlerine_Uygun_Sonuc_Getir(XDT_RAPOR, SORGULAMA_SONUCU_BANKA)
        XDT_RAPOR = Rapor_Kriterlerine_Uygun_Sonuc_Getir(XDT_RAPOR, SORGULAMA_SONUCU_KASA)
        XDT_RAPOR = Rapor_Kriterlerine_Uygun_Sonuc_Getir(XDT_RAPOR, SORGULAMA_SONUCU_IL)

        ' The operation-type filter on BANKAHR_ISLEM_TURU, with the ALACAK and BORC values, runs
        ' only when the combo shows one of these two texts.
        If Combo_IslemTuru.Text = Tamamlandi_Kayit_Var Or Combo_IslemTuru.Text = Tamamlandi_Kayit_Yok Then
            Dim _Str As String = Bos_String(_FRM)
            XDT_RAPOR = Rapor_Kriterlerine_Uygun_Sonuc_Getir(XDT_RAPOR, Combo_IslemTuru.Text, "BANKAHR_ISLEM_TURU", _Str, "ALACAK", "BORC")

        End If

        ' The date filter on BANKAHR_TARIH uses Check_TarihEkle. Afterwards the description result
        ' is applied once more to the narrowed set.
        XDT_RAPOR = Fonk_Database_Tarih_Kriterine_Uygun_Datatable_Olustur(XDT_RAPOR, "BANKAHR_TARIH", DT_TARIH1.Text, DT_TARIH2.Text, Check_TarihEkle)
        XDT_RAPOR = Rapor_Kriterlerine_Uygun_Sonuc_Getir(XDT_RAPOR, SORGULAMA_SONUCU_ULKE)

        Dim MyReport As Report = DevReport(BANKA_HAREKET_LISTESI_RAPOR_YOLU)

        ' The filter and sort from Combo_Filtre are applied to XDT_RAPOR before it is printed.
        Fonk_Database_Tablo_Filtre_Rapor_Olustur(Combo_Filtre, XDT_RAPOR, NEW_SIRALAMA)

        Fonk_Print_Report(MyReport, XDT_RAPOR, True, Me)

    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Fonk_Form_Kapat(Me)
    End Sub

    Private Sub Button_CariSec_Click(sender As Object, e As EventArgs) Handles Button_CariSec.Click
        ' The shared selection value is set before Cari_Listesi opens, so it holds the first-panel
        ' option while the dialog is shown.
        GENEL_CARI_SEC = TAMAMLANDI_SECENEK_BIRINCI_PANEL
        Dim _Result As DialogResult = Fonk_Form_Goster(Cari_Listesi)
    End Sub

    Private Sub Button_BankaSec_Click(sender As Object, e As EventArgs) Handles Button_BankaSec.Click
        GENEL_HESAP_SEC = TAMAMLANDI_SECENEK_BIRINCI_PANEL
        Dim _Result As DialogResult = Fonk_Form_Goster(Banka_Listesi)
    End Sub

    ''' <summary>
    ''' Bank and cash selection open the same Banka_Listesi. Only GENEL_HESAP_SEC differs: the first
    ''' panel for bank, the second for cash.
    ''' </summary>
    Private Sub Button_KasaSec_Click(sender As Object, e As EventArgs) Handles Button_KasaSec.Click
        GENEL_HESAP_SEC = TAMAMLANDI_SECENEK_IKINCI_PANEL
        Dim _Result As DialogResult = Fonk_Form_Goster(Banka_Listesi)
    End Sub

End Class
End Namespace
