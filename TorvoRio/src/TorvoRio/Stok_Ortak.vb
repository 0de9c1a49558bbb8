Namespace TorvoRio
''' <summary>
''' Helpers that the stock screens call without a qualifier.
''' </summary>
Module Stok_Ortak

    ''' <summary>
    ''' The program's key under which GetSetting/SaveSetting keep its values.
    ''' </summary>
    Public Const _EvtevikProgramName As String = "ElleFen"

    ''' <summary>
    ''' The kind of project this installation is; the stock definitions screen reads it when it opens.
    ''' </summary>
    Public project_type As String

    Public Enum STOK_KARTI_ACILIS_TIPLERI
        YENI_KAYIT
    End Enum

    ''' <summary>
    ''' How the stock card opens; the list screens set it before showing the card.
    ''' </summary>
    Public STOK_KARTI_ACILIS_TIPI As STOK_KARTI_ACILIS_TIPLERI

    Public Enum DETAYLI_ARA_TIPLERI
        STOK_SECIMI
    End Enum

    Public Enum STOK_ARAMA_KAYNAGI
        Manuel
        Fatura
        Siparis
    End Enum

    ''' <summary>
    ''' The part of the program that opened the detailed stock search; its result goes to that part's slot.
    ''' </summary>
    Public AKTIF_STOK_ARAMA As STOK_ARAMA_KAYNAGI

    Public Enum TIC_ID_DEGISKENLERI
        HAYIR = 0
        ALIS = 1
        SATIS = 2
    End Enum

    ''' <summary>
    ''' Whether the company issues e-invoices; set from the company settings.
    ''' </summary>
    Public E_Faturasi_Kullaniyormu As Boolean

    ''' <summary>
    ''' Closing a record form hides it when KAPAT is set, so its default instance keeps its state.
    ''' </summary>
    Public Sub GENEL_KAYIT_FORMCLOSING(ByVal FORM As Form, ByVal KAPAT As Boolean)
        If KAPAT Then FORM.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the movement form for the card in new-movement mode; TUR is the document type, in the order of the
    ''' stock screens' entry, exit, count surplus and count deficit items.
    ''' </summary>
    Public Sub STOK_ISLEMI_AC(ByVal STOK_ID As Long, ByVal TUR As STOK_ISLEMYAP.ISLEM_TURU)
        Dim FORM As STOK_ISLEMYAP = My.Forms.STOK_ISLEMYAP
        FORM.SECILEN_STOK_ID = STOK_ID
        FORM.ISLEM_MODU = 1
        FORM.ISLEM_ID = TUR
        FORM.ShowDialog()
    End Sub

    Public Function BOSLUklari_KALDIR(ByVal METIN As String) As String
        Return Replace(METIN, " ", "")
    End Function

    ''' <summary>
    ''' Empties every text box and combo box on the form, those inside containers included.
    ''' </summary>
    Public Sub FORMU_TEMIZLE(ByVal FORM As Control)
        For Each KONTROL As Control In FORM.Controls
            If TypeOf KONTROL Is TextBoxBase OrElse TypeOf KONTROL Is ComboBox Then KONTROL.Text = ""
            FORMU_TEMIZLE(KONTROL)
        Next
    End Sub

    ''' <summary>
    ''' Brings back the form's place and size, kept with the other windows' layouts, and, with GIRDILER
    ''' set, the entries of its text and combo boxes, as SAVE_FORMDATA stored them.
    ''' </summary>
    Public Sub LOAD_FORMDATA(ByVal FORM As Form, ByVal GIRDILER As Boolean)
        FORM_AYAR_YUKLE(AYAR_DOSYASI, FORM)
        If GIRDILER Then KONTROLLERI_YUKLE(FORM, FORM.Name)
    End Sub

    Public Sub SAVE_FORMDATA(ByVal FORM As Form, ByVal GIRDILER As Boolean)
        FORM_AYAR_KAYDET(AYAR_DOSYASI, FORM)
        If GIRDILER Then KONTROLLERI_KAYDET(FORM, FORM.Name)
    End Sub

    Private Sub KONTROLLERI_YUKLE(ByVal KAP As Control, ByVal BOLUM As String)
        For Each KONTROL As Control In KAP.Controls
            If TypeOf KONTROL Is TextBoxBase OrElse TypeOf KONTROL Is ComboBox Then KONTROL.Text = GetSetting(Application.ProductName, BOLUM, KONTROL.Name, KONTROL.Text)
            KONTROLLERI_YUKLE(KONTROL, BOLUM)
        Next
    End Sub

    Private Sub KONTROLLERI_KAYDET(ByVal KAP As Control, ByVal BOLUM As String)
        For Each KONTROL As Control In KAP.Controls
            If TypeOf KONTROL Is TextBoxBase OrElse TypeOf KONTROL Is ComboBox Then SaveSetting(Application.ProductName, BOLUM, KONTROL.Name, KONTROL.Text)
            KONTROLLERI_KAYDET(KONTROL, BOLUM)
        Next
    End Sub

End Module
End Namespace
