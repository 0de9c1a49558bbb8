' Gathers the extra details for a cheque or promissory note (bank, branch, account number, IBAN,
' plus a debtor and a guarantor account with contact person, phone and address) and hands them
' back to whichever screen opened it. On Shown it removes the tab pages that do not apply to the
' current transaction type. It then binds three combo boxes to database lists, each headed by a
' blank row, and preloads the fields from the store chosen by gl_CekSenet_Cagiran. Button_Sec
' writes every field back to that same store, either FATURA_HAREKET members or the gl_Cek*
' globals. gl_CekSenet_Cagiran must therefore be set before the form is shown and must not change
' before Sec is pressed.
Namespace TorvoRio
Public Class CEK_SENET_EKBILGI

    ''' <summary>
    ''' Only hides the form; e.Cancel is left untouched, so the close itself goes ahead.
    ''' </summary>
    Private Sub CEK_SENET_EKBILGI_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Visible = False
    End Sub

    Private Sub CEK_SENET_EKBILGI_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Visible = False
        End If
        ' F2 and F3 are shortcuts for Sec, running the same save-and-hide path as clicking it.
        If e.KeyCode = Keys.F2 Or e.KeyCode = Keys.F3 Then
            Button_Sec.PerformClick()
        End If
    End Sub

    Private Sub CEK_SENET_EKBILGI_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        FORM_TEMA_UYGULA(Me, True)
        Combo_Banka.Kilitli = False
        Combo_Borclu_Cari.Kilitli = False
        Combo_Kefil_Cari.Kilitli = False

        ' Tab layout per transaction type: Cek, TAHSILAT_CEKI and IADE_CEKI lose both the
        ' guarantor and debtor pages. SATINALMA_CEKI, TAHSILAT_SENEDI and IADE_SENEDI lose only
        ' the debtor page. Senet, AKCEKI and ODEME_CEKI lose only the guarantor page.
        ' SATINALMA_SENEDI, ALINAN_SENET and ODEME_SENEDI keep both.
        Select Case (ElleFen.ToolboxToken.Islem_Tipi)
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek
                TabControl1.TabPages.Remove(TabPage_Kefil)
                TabControl1.TabPages.Remove(TabPageBorclu)
            Case Cls_Fatura.Fatura_Hareket_Tipi.SATINALMA_CEKI
                TabControl1.TabPages.Remove(TabPageBorclu)
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet
                TabControl1.TabPages.Remove(TabPage_Kefil)
            Case Cls_Fatura.Fatura_Hareket_Tipi.SATINALMA_SENEDI
            Case Cls_Fatura.Fatura_Hareket_Tipi.AKCEKI
                TabControl1.TabPages.Remove(TabPage_Kefil)
            Case Cls_Fatura.Fatura_Hareket_Tipi.ALINAN_SENET
            Case Cls_Fatura.Fatura_Hareket_Tipi.ODEME_CEKI
                TabControl1.TabPages.Remove(TabPage_Kefil)
            Case Cls_Fatura.Fatura_Hareket_Tipi.ODEME_SENEDI
            Case Cls_Fatura.Fatura_Hareket_Tipi.TAHSILAT_CEKI
                TabControl1.TabPages.Remove(TabPage_Kefil)
                TabControl1.TabPages.Remove(TabPageBorclu)
            Case Cls_Fatura.Fatura_Hareket_Tipi.TAHSILAT_SENEDI
                TabControl1.TabPages.Remove(TabPageBorclu)
            Case Cls_Fatura.Fatura_Hareket_Tipi.IADE_CEKI
                TabControl1.TabPages.Remove(TabPage_Kefil)
                TabControl1.TabPages.Remove(TabPageBorclu)
            Case Cls_Fatura.Fatura_Hareket_Tipi.IADE_SENEDI
                TabControl1.TabPages.Remove(TabPageBorclu)
        End Select


        Dim CDS As DataSet
        Dim CDR As DataRow
        Dim BDS As DataSet

        CDS = New DataSet
        ' A row with NO "0" and an empty PARABIRIMI is inserted at index 0, so the combo offers a
        ' blank choice whose value converts to 0. This list is bound even when the query returns
        ' no rows, leaving just the blank entry.
        CDS = BAG_Database.GET_SABITTANIMLAR_LISTE(7053)
        CDR = BAG_Database.Dataset_HazirTABLO_SATIRI_OLUSTUR(CDS.Tables(0))
        CDS.Tables(0).Rows.InsertAt(CDR, 0)
        CDS.Tables(0).Rows(0).Item("NO") = "0"
        CDS.Tables(0).Rows(0).Item("PARABIRIMI") = ""
        Combo_Borclu_Cari.DataSource = CDS.Tables(0)
        Combo_Borclu_Cari.DisplayMember = "PARABIRIMI"
        Combo_Borclu_Cari.ValueMember = "NO"
        ' The blank row is preselected only when gl_Islem_Modu is 0; other modes keep the
        ' control's default selection until the preload below sets one.
        If gl_Islem_Modu = 0 Then Combo_Borclu_Cari.SelectedIndex = 0

        CDS = New DataSet
        CDS = BAG_Database.GET_SABITTANIMLAR_LISTE(4285)
        CDR = Nothing
        ' Unlike the debtor list, the guarantor list is bound only when the query returned rows.
        ' If it returned none, the combo stays unbound, its SelectedValue stays Nothing, and CLng
        ' turns that into 0 when Sec saves.
        If CDS.Tables(0).Rows.Count > 0 Then
            CDR = BAG_Database.Dataset_HazirTABLO_SATIRI_OLUSTUR(CDS.Tables(0))
            CDS.Tables(0).Rows.InsertAt(CDR, 0)
            CDS.Tables(0).Rows(0).Item("NO") = "0"
            CDS.Tables(0).Rows(0).Item("PARABIRIMI") = ""
            Combo_Kefil_Cari.DataSource = CDS.Tables(0)
            Combo_Kefil_Cari.DisplayMember = "PARABIRIMI"
            Combo_Kefil_Cari.ValueMember = "NO"
        End If

        BDS = New DataSet
        BDS = BAG_Database.GET_BANKA_TANIMLARI()
        CDR = Nothing
        ' Same pattern for banks, with BANKA as the display column. An empty bank table leaves
        ' Combo_Banka unbound.
        If BDS.Tables(0).Rows.Count > 0 Then
            CDR = BAG_Database.Dataset_HazirTABLO_SATIRI_OLUSTUR(BDS.Tables(0))
            BDS.Tables(0).Rows.InsertAt(CDR, 0)
            BDS.Tables(0).Rows(0).Item("NO") = "0"
            BDS.Tables(0).Rows(0).Item("BANKA") = ""
            Combo_Banka.DataSource = BDS.Tables(0)
            Combo_Banka.DisplayMember = "BANKA"
            Combo_Banka.ValueMember = "NO"
        End If

        ' A stored value is copied into its control only when set. Numeric links must be non-zero,
        ' and strings must differ from Nothing; in Visual Basic an empty string equals Nothing, so
        ' "" is skipped too. For example, CekBankaLink = 0 with CekBankaAdi = "" leaves the bank
        ' combo as binding left it. Each combo gets SelectedValue first and the stored name in
        ' Text afterwards.
        Select Case gl_CekSenet_Cagiran
            Case CekSenet_Cagiran.FATURA_HAREKET
                With FATURA_HAREKET
                    If .CekBankaLink <> 0 Then Combo_Banka.SelectedValue = .CekBankaLink
                    If .CekBankaAdi <> Nothing Then Combo_Banka.Text = .CekBankaAdi
                    If .CekSubeNo <> Nothing Then Text_BankaSubesi.Text = .CekSubeNo
                    If .CekHesapNo <> Nothing Then Text_BankaHesapNo.Text = .CekHesapNo
                    If .CekBankaIBANNo <> Nothing Then Text_BankaIBANNo.Text = .CekBankaIBANNo
                    If .CekBorcluCari <> 0 Then Combo_Borclu_Cari.SelectedValue = .CekBorcluCari
                    If .CekBorcluCariAdi <> Nothing Then Combo_Borclu_Cari.Text = .CekBorcluCariAdi
                    If .CekBorcluYetkili <> Nothing Then Text_Borclu_Yetkili.Text = .CekBorcluYetkili
                    If .CekBorcluTelefon <> Nothing Then Text_Borclu_Telefon.Text = .CekBorcluTelefon
                    If .CekBorcluAdresi <> Nothing Then Text_Borclu_Adres.Text = .CekBorcluAdresi
                    If .CekKefilCari <> 0 Then Combo_Kefil_Cari.SelectedValue = .CekKefilCari
                    If .CekKefilCariAdi <> Nothing Then Combo_Kefil_Cari.Text = .CekKefilCariAdi
                    If .CekKefilYetkili <> Nothing Then Text_Kefil_Yetkili.Text = .CekKefilYetkili
                    If .CekKefilTelefon <> Nothing Then Text_Kefil_Telefon.Text = .CekKefilTelefon
                    If .CekKefilAdresi <> Nothing Then Text_Kefil_Adres.Text = .CekKefilAdresi
                End With
            Case CekSenet_Cagiran.FATURA_ISLEM_EKLE
                ' Same preload as above, read from the gl_Cek* globals instead of FATURA_HAREKET
                ' members.
                If gl_CekBankaLink <> 0 Then Combo_Banka.SelectedValue = gl_CekBankaLink
                If gl_CekBankaAdi <> Nothing Then Combo_Banka.Text = gl_CekBankaAdi
                If gl_CekSubeNo <> Nothing Then Text_BankaSubesi.Text = gl_CekSubeNo
                If gl_CekHesapNo <> Nothing Then Text_BankaHesapNo.Text = gl_CekHesapNo
                If gl_CekBankaIBANNo <> Nothing Then Text_BankaIBANNo.Text = gl_CekBankaIBANNo
                If gl_CekBorcluCari <> 0 Then Combo_Borclu_Cari.SelectedValue = gl_CekBorcluCari
                If gl_CekBorcluCariAdi <> Nothing Then Combo_Borclu_Cari.Text = gl_CekBorcluCariAdi
                If gl_CekBorcluYetkili <> Nothing Then Text_Borclu_Yetkili.Text = gl_CekBorcluYetkili
                If gl_CekBorcluTelefon <> Nothing Then Text_Borclu_Telefon.Text = gl_CekBorcluTelefon
                If gl_CekBorcluAdresi <> Nothing Then Text_Borclu_Adres.Text = gl_CekBorcluAdresi
                If gl_CekKefilCari <> 0 Then Combo_Kefil_Cari.SelectedValue = gl_CekKefilCari
                If gl_CekKefilCariAdi <> Nothing Then Combo_Kefil_Cari.Text = gl_CekKefilCariAdi
                If gl_CekKefilYetkili <> Nothing Then Text_Kefil_Yetkili.Text = gl_CekKefilYetkili
                If gl_CekKefilTelefon <> Nothing Then Text_Kefil_Telefon.Text = gl_CekKefilTelefon
                If gl_CekKefilAdresi <> Nothing Then Text_Kefil_Adres.Text = gl_CekKefilAdresi
        End Select

    End Sub

    Private Sub Button_BankaSec_Click(sender As Object, e As System.EventArgs) Handles Button_BankaSec.Click
        ' The global is set before the modal dialog opens, so it holds CEK_SENET_EKBILGI for the
        ' whole time BANKA_SEC is running.
        gl_Banka_Secim_Yeri = Banka_Secim_Yeri.CEK_SENET_EKBILGI

        Dim RESULT As System.Windows.Forms.DialogResult
        RESULT = BANKA_SEC.ShowDialog()
    End Sub

    Private Sub Button_BorcluCariSec_Click(sender As Object, e As System.EventArgs) Handles Button_BorcluCariSec.Click
        ' The debtor and guarantor buttons open the same CARI_SEC dialog. Only the value stored in
        ' gl_Cari_Secim_Yeri (CEK_BORCLU here, CEK_KEFIL below) tells the two calls apart.
        gl_Cari_Secim_Yeri = Cari_Secim_Yeri.CEK_BORCLU

        Dim RESULT As System.Windows.Forms.DialogResult
        RESULT = CARI_SEC.ShowDialog()
    End Sub

    Private Sub Button_KefilCariSec_Click(sender As Object, e As System.EventArgs) Handles Button_KefilCariSec.Click
        gl_Cari_Secim_Yeri = Cari_Secim_Yeri.CEK_KEFIL

        Dim RESULT As System.Windows.Forms.DialogResult
        RESULT = CARI_SEC.ShowDialog()
    End Sub

    Private Sub Button_Sec_Click(sender As Object, e As System.EventArgs) Handles Button_Sec.Click

        ' Unlike the preload, every field is written back unconditionally, so a field cleared on
        ' screen overwrites the stored value with an empty string. CLng of the blank row's "0", or
        ' of an unbound combo's Nothing, stores 0. If gl_CekSenet_Cagiran matches neither case,
        ' nothing is saved and the form stays visible.
        Select Case gl_CekSenet_Cagiran
            Case CekSenet_Cagiran.FATURA_HAREKET
                With FATURA_HAREKET
                    .CekBankaLink = CLng(Combo_Banka.SelectedValue)
                    .CekBankaAdi = Combo_Banka.Text
                    .CekSubeNo = Text_BankaSubesi.Text
                    .CekHesapNo = Text_BankaHesapNo.Text
                    .CekBankaIBANNo = Text_BankaIBANNo.Text
                    .CekBorcluCari = CLng(Combo_Borclu_Cari.SelectedValue)
                    .CekBorcluCariAdi = Combo_Borclu_Cari.Text
                    .CekBorcluYetkili = Text_Borclu_Yetkili.Text
                    .CekBorcluTelefon = Text_Borclu_Telefon.Text
                    .CekBorcluAdresi = Text_Borclu_Adres.Text
                    .CekKefilCari = CLng(Combo_Kefil_Cari.SelectedValue)
                    .CekKefilCariAdi = Combo_Kefil_Cari.Text
                    .CekKefilYetkili = Text_Kefil_Yetkili.Text
                    .CekKefilTelefon = Text_Kefil_Telefon.Text
                    .CekKefilAdresi = Text_Kefil_Adres.Text
                    Me.Visible = False
                End With
            Case CekSenet_Cagiran.FATURA_ISLEM_EKLE
                ' The With block names FATURA_ISLEM_EKLE, but every assignment inside targets the
                ' gl_Cek* globals, which that branch of the Shown preload reads back.
                With FATURA_ISLEM_EKLE
                    gl_CekBankaLink = CLng(Combo_Banka.SelectedValue)
                    gl_CekBankaAdi = Combo_Banka.Text
                    gl_CekSubeNo = Text_BankaSubesi.Text
                    gl_CekHesapNo = Text_BankaHesapNo.Text
                    gl_CekBankaIBANNo = Text_BankaIBANNo.Text
                    gl_CekBorcluCari = CLng(Combo_Borclu_Cari.SelectedValue)
                    gl_CekBorcluCariAdi = Combo_Borclu_Cari.Text
                    gl_CekBorcluYetkili = Text_Borclu_Yetkili.Text
                    gl_CekBorcluTelefon = Text_Borclu_Telefon.Text
                    gl_CekBorcluAdresi = Text_Borclu_Adres.Text
                    gl_CekKefilCari = CLng(Combo_Kefil_Cari.SelectedValue)
                    gl_CekKefilCariAdi = Combo_Kefil_Cari.Text
                    gl_CekKefilYetkili = Text_Kefil_Yetkili.Text
                    gl_CekKefilTelefon = Text_Kefil_Telefon.Text
                    gl_CekKefilAdresi = Text_Kefil_Adres.Text
                    Me.Visible = False
                End With
        End Select

    End Sub

    ''' <summary>
    ''' Hides the form without copying anything back, so the values held by the caller stay as they
    ''' were.
    ''' </summary>
    Private Sub Button_Vazgec_Click(sender As Object, e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub
End Class
End Namespace
