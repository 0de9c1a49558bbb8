Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Namespace TorvoRio
Partial Public Class BANKA_HAREKET_DETAYLI_ARA

    ''' <summary>
    ''' The report this window prints, its title and file, and the filter rows kept for it in
    ''' RAPOR_FILTRE (one row per choice of Combo_Filtre: its name and the columns it sorts by).
    ''' </summary>
    Private Const TAMAMLANDI_BANKA_HAREKET_DETAYLI As String = "BANKA_HAREKET_DETAYLI"
    Private Const REPORT_BANKA_HAREKETLERI_DETAY_LISTESI As String = "Banka Hareketleri Detay Listesi"
    Private Const _T_Filtre As String = "RAPOR_FILTRE"
    Private Const Tamamlandi_Filtre_No As String = "FILTRE_NO"
    Private Const Tamamlandi_Filtre_IslemTuru_Kelime As String = "İŞLEM TÜRÜ"
    Private Const STR_AND As String = " AND "
    Private Const STR_TARIH As String = "TARIH BETWEEN '"
    Private Const YOK As Boolean = False
    Private Const TAMAMLANDI_SECENEK_BIRINCI_PANEL As Integer = 1
    Private Const TAMAMLANDI_SECENEK_IKINCI_PANEL As Integer = 2

    ''' <summary>
    ''' The two directions the movement kind box offers: money in (ALACAK) and money out (BORC).
    ''' </summary>
    Private Const Tamamlandi_Kayit_Var As String = "YATAN"
    Private Const Tamamlandi_Kayit_Yok As String = "ÇEKİLEN"
    Private ReadOnly _Cmbo_Tamamlandi_Banka_Yatan_Cekilen As String() = {Tamamlandi_Kayit_Var, Tamamlandi_Kayit_Yok}
    Private Const Tamamlandi_ComboBox_Numarasi As Integer = 1

    Private ReadOnly _Object_Banka_Hareketleri As New Class_Banka_Hareketleri
    Private ReadOnly _Dataset_Bos As DataSet = Nothing
    Private ReadOnly _Sistem_Kayit_Tarihi As Date = Today

    ''' <summary>
    ''' Which panel of the account picker the next pick is for: banks (first) or cash (second).
    ''' </summary>
    Private GENEL_HESAP_SEC As Integer
    Private GENEL_CARI_SEC As Integer

    Private Enum E_Var
        Yok
        Var
    End Enum

    Private Enum EnumFormAction
        DONUS
    End Enum

    ''' <summary>
    ''' The key codes of the window's keyboard handler.
    ''' </summary>
    Private Class _KeyCodes
        Public Const Enter As Keys = Keys.Enter
        Public Const F1 As Keys = Keys.F1
        Public Const F2 As Keys = Keys.F2
        Public Const F3 As Keys = Keys.F3
    End Class

    Private ReadOnly Property PRM_DB_BULUT As FbConnection
        Get
            Return ElleFen.Baglanti.SqlCon
        End Get
    End Property

    Private ReadOnly Property _FRM As Form
        Get
            Return Me
        End Get
    End Property

    Private ReadOnly Property BANKA_HAREKET_LISTESI_RAPOR_YOLU As String
        Get
            Return Rapor_Klasoru() & "BANKA_HAREKET_DETAYLI.frx"
        End Get
    End Property

    Private ReadOnly Property Cari_Listesi As Form
        Get
            Return My.Forms.CARI_SEC
        End Get
    End Property

    Private ReadOnly Property Banka_Listesi As Form
        Get
            If GENEL_HESAP_SEC = TAMAMLANDI_SECENEK_IKINCI_PANEL Then Return My.Forms.KASAKARTI_SEC
            Return My.Forms.BANKA_SEC
        End Get
    End Property

    ''' <summary>
    ''' The report is held by the user who opened it until the window closes.
    ''' </summary>
    Private ReadOnly Property Rapor_Kilit_Kullaniciya_Ait As String
        Get
            Return TAMAMLANDI_BANKA_HAREKET_DETAYLI & "|" & ElleFen.SelectionLoader.dms
        End Get
    End Property

    Private Shared ReadOnly KILITLI_RAPORLAR As New HashSet(Of String)

    Private Sub Kilit_Kontrol_Baslangici(ByVal KILIT As String)
        KILITLI_RAPORLAR.Add(KILIT)
    End Sub

    Private Sub Kilit_Kontrol_Sonu(ByVal KILIT As String)
        KILITLI_RAPORLAR.Remove(KILIT)
    End Sub

    ''' <summary>
    ''' Text boxes named for a password show their text hidden.
    ''' </summary>
    Private Sub Fonk_Form_TemelRapor_Parola_Password_Sifre(ByVal FORM As Control)
        For Each Kontrol As Control In FORM.Controls
            If TypeOf Kontrol Is TextBox AndAlso (Kontrol.Name.Contains("Parola") OrElse Kontrol.Name.Contains("Sifre")) Then CType(Kontrol, TextBox).UseSystemPasswordChar = True
            Fonk_Form_TemelRapor_Parola_Password_Sifre(Kontrol)
        Next
    End Sub

    Private Function Fonk_Database_Tablo_Filtre_Getir(ByVal TABLO As String, ByVal KOSUL As String) As DataSet
        Dim Sonuc As New DataSet
        Using Adaptor As New FbDataAdapter("SELECT * FROM " & TABLO & KOSUL, PRM_DB_BULUT)
            Adaptor.Fill(Sonuc)
        End Using
        Return Sonuc
    End Function

    ''' <summary>
    ''' The filters, in the order of SIRA_ALANI, become the choices of the box; ILK_SECIM (when given)
    ''' stands first and SECILI (when given) is chosen.
    ''' </summary>
    Private Sub Fonk_Database_Tablo_Filtre_ComboBox_Doldur(ByVal KUTU As ComboBox, ByVal DS As DataSet, ByVal ILK_SECIM As String, ByVal SECILI As String, ByVal SIRA_ALANI As String)
        Dim Filtreler As New DataView(DS.Tables(0)) With {.Sort = SIRA_ALANI}
        KUTU.Items.Clear()
        If ILK_SECIM <> "" Then KUTU.Items.Add(ILK_SECIM)
        For Each Filtre As DataRowView In Filtreler
            KUTU.Items.Add(New KeyValuePair(Of String, String)(CStr(Filtre("FILTRE_ADI")), CStr(Filtre("SIRALAMA"))))
        Next
        KUTU.DisplayMember = "Key"
        If SECILI <> "" Then KUTU.Text = SECILI
    End Sub

    ''' <summary>
    ''' The columns the chosen filter sorts by, or nothing.
    ''' </summary>
    Private Function Fonk_Secili_Rapor_Siralama(ByVal KUTU As ComboBox) As String
        If TypeOf KUTU.SelectedItem Is KeyValuePair(Of String, String) Then Return CType(KUTU.SelectedItem, KeyValuePair(Of String, String)).Value
        Return ""
    End Function

    ''' <summary>
    ''' The values become the choices of the box after an empty one; SECILI is chosen. The box
    ''' keeps its name and number in its Tag.
    ''' </summary>
    Private Sub Fonk_Database_Tablo_Degerleri_ComboBox_Doldur(ByVal KUTU As ComboBox, ByVal DEGERLER As String(), ByVal ILK_SECIM As String, ByVal KUTU_ADI As String,
                                                              ByVal METIN As String, ByVal KUTU_NO As Integer, ByVal SECILI As Integer)
        KUTU.Items.Clear()
        KUTU.Items.Add(ILK_SECIM)
        KUTU.Items.AddRange(DEGERLER)
        KUTU.Tag = KUTU_ADI & KUTU_NO
        KUTU.SelectedIndex = SECILI
        If METIN <> "" Then KUTU.Text = METIN
    End Sub

    Private Function Fonk_01_Ayin_Ilk_Gunu() As Date
        Return New Date(Today.Year, Today.Month, 1)
    End Function

    Private Function Fonk_Ayin_Son_Gunun_Tarihi_Gun(ByVal TARIH As Date) As String
        Return New Date(TARIH.Year, TARIH.Month, Date.DaysInMonth(TARIH.Year, TARIH.Month)).ToShortDateString()
    End Function

    Private Sub Temel_SonrakiTusaBas(ByVal FORM As Form)
        FORM.SelectNextControl(FORM.ActiveControl, True, True, True, True)
    End Sub

    Private Sub BankaHareketlerDetayliArama_AraMan(ByVal DUGME As Button, ByVal e As EventArgs)
        DUGME.PerformClick()
    End Sub

    Private Sub TemelRapora_Donus_1(ByVal FORM As Form, ByVal BASLIK As String)
        FORM.Text = BASLIK
        LABEL_FORMBILGI.Text = BASLIK
    End Sub

    Private Sub Fonk_Form_Islemleri(ByVal FORM As Form, ByVal ISLEM As EnumFormAction)
        If ISLEM = EnumFormAction.DONUS Then FORM.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' The number, description and pickers start empty.
    ''' </summary>
    Private Sub Fonk_All_Form_Ilk_Hale_Getir(ByVal sender As Object, ByVal e As EventArgs)
        For Each Kutu As Control In {Text_IslemNo, Text_Aciklama, Combo_Cari, Combo_Banka, Combo_Kasa}
            Kutu.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' A date shown day first (31.12.2024) written year first (2024.12.31).
    ''' </summary>
    Private Function ReverseIt(ByVal TARIH As String) As String
        Return String.Join(".", TARIH.Split("."c, "/"c, "-"c).Reverse())
    End Function

    Private Function Fonk_TIKLI_MI(ByVal KUTU As CheckBox) As E_Var
        Return If(KUTU.Checked, E_Var.Var, E_Var.Yok)
    End Function

    Private Function Bos_String(ByVal FORM As Form) As String
        Return String.Empty
    End Function

    Private Function Fonk_Dataset_Null_Ise_Yeni_Olustur(ByVal DS As DataSet) As DataSet
        Return If(DS, New DataSet)
    End Function

    ''' <summary>
    ''' Narrows the report to the movements also found by a criterion: no criterion (Nothing) keeps
    ''' the report, an empty report takes the criterion's movements, otherwise only the movements
    ''' (by ID) in both stay.
    ''' </summary>
    Private Function Rapor_Kriterlerine_Uygun_Sonuc_Getir(ByVal RAPOR As DataSet, ByVal KRITER As DataSet) As DataSet
        If KRITER Is Nothing Then Return RAPOR
        If RAPOR.Tables.Count = 0 Then Return KRITER.Copy()
        Dim Kimlikler As New HashSet(Of Object)(KRITER.Tables(0).AsEnumerable().Select(Function(Satir) Satir("ID")))
        For Each Satir As DataRow In RAPOR.Tables(0).Select()
            If Not Kimlikler.Contains(Satir("ID")) Then Satir.Delete()
        Next
        RAPOR.AcceptChanges()
        Return RAPOR
    End Function

    ''' <summary>
    ''' Keeps the movements of the chosen direction: YATAN keeps those with an amount in GIREN_ALANI,
    ''' CIKAN keeps those in CIKAN_ALANI; a given METIN also has to stand in the KOLON column.
    ''' </summary>
    Private Function Rapor_Kriterlerine_Uygun_Sonuc_Getir(ByVal RAPOR As DataSet, ByVal YON As String, ByVal KOLON As String, ByVal METIN As String,
                                                          ByVal GIREN_ALANI As String, ByVal CIKAN_ALANI As String) As DataSet
        If RAPOR.Tables.Count = 0 Then Return RAPOR
        Dim Alan As String = If(YON = Tamamlandi_Kayit_Var, GIREN_ALANI, CIKAN_ALANI)
        For Each Satir As DataRow In RAPOR.Tables(0).Select()
            Dim Tutar As Decimal = If(IsDBNull(Satir(Alan)), 0D, CDec(Satir(Alan)))
            If Tutar <= 0 OrElse (METIN <> "" AndAlso Not CStr(Satir(KOLON)).Contains(METIN)) Then Satir.Delete()
        Next
        RAPOR.AcceptChanges()
        Return RAPOR
    End Function

    ''' <summary>
    ''' With the date box ticked, keeps the movements dated from TARIH1 to the end of TARIH2.
    ''' </summary>
    Private Function Fonk_Database_Tarih_Kriterine_Uygun_Datatable_Olustur(ByVal RAPOR As DataSet, ByVal KOLON As String, ByVal TARIH1 As String, ByVal TARIH2 As String, ByVal KUTU As CheckBox) As DataSet
        If Not KUTU.Checked OrElse RAPOR.Tables.Count = 0 Then Return RAPOR
        Dim Ilk As Date = CDate(TARIH1).Date
        Dim Son As Date = CDate(TARIH2).Date.AddDays(1)
        For Each Satir As DataRow In RAPOR.Tables(0).Select()
            If IsDBNull(Satir(KOLON)) OrElse CDate(Satir(KOLON)) < Ilk OrElse CDate(Satir(KOLON)) >= Son Then Satir.Delete()
        Next
        RAPOR.AcceptChanges()
        Return RAPOR
    End Function

    Private Function DevReport(ByVal DOSYA As String) As Report
        Dim Rapor As New Report
        Rapor.Load(DOSYA)
        Return Rapor
    End Function

    ''' <summary>
    ''' Orders the report's movements as the chosen filter sorts them.
    ''' </summary>
    Private Sub Fonk_Database_Tablo_Filtre_Rapor_Olustur(ByVal KUTU As ComboBox, ByVal RAPOR As DataSet, ByVal SIRALAMA As String)
        If RAPOR.Tables.Count = 0 OrElse SIRALAMA = "" Then Exit Sub
        Dim Sirali As DataTable = New DataView(RAPOR.Tables(0)) With {.Sort = SIRALAMA}.ToTable()
        RAPOR.Tables.Clear()
        RAPOR.Tables.Add(Sirali)
    End Sub

    ''' <summary>
    ''' Hands the movements to the report as BANKA_HAREKETLERI and shows it (ONIZLEME) or prints it.
    ''' </summary>
    Private Sub Fonk_Print_Report(ByVal RAPOR As Report, ByVal DS As DataSet, ByVal ONIZLEME As Boolean, ByVal FORM As Form)
        RAPOR.RegisterData(If(DS.Tables.Count = 0, New DataTable, DS.Tables(0)), "BANKA_HAREKETLERI")
        If ONIZLEME Then
            LandaRel.YazdirOnizleme(RAPOR, False)
            LandaRel.OnizlemeDizayn(RAPOR)
        Else
            LandaRel.YazdirDizayn(RAPOR)
        End If
    End Sub

    Private Sub Fonk_Form_Kapat(ByVal FORM As Form)
        FORM.Close()
    End Sub

    Private Function Fonk_Form_Goster(ByVal FORM As Form) As DialogResult
        Return FORM.ShowDialog()
    End Function

End Class
End Namespace
