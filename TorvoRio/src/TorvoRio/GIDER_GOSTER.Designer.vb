Namespace TorvoRio
Partial Class GIDER_GOSTER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The expense window's view in its plainest working form: the definition on the first page
    ''' (the interval's day, month and time in one panel per interval), the payment figures on the
    ''' second, texts taken from the controls' names.
    ''' </summary>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        PANEL_TANIMLAR_BAR = New Panel() : LABEL_FORMBILGI = New Label()
        Button_Onceki = New Button() : Button_Sonraki = New Button()
        TabControl1 = New TabControl() : TabPage1 = New TabPage() : TabPage2 = New TabPage()
        Label21 = New Label() : Text_Kodu = New DC_TEXT() : Button_KodUret = New Button()
        Label22 = New Label() : Text_GiderAdi = New DC_TEXT()
        Label7 = New Label() : Combo_GiderTipi = New DC_COMBO()
        Label19 = New Label() : Text_Tutar = New DCF_TEXT()
        Label20 = New Label() : Combo_OdemeAraligi = New DC_COMBO()
        Check_OtomatikOdemeYap = New CheckBox() : CheckBox_Uyar = New CheckBox()
        Option_Aktif = New RadioButton() : Option_Pasif = New RadioButton()
        GroupBox1 = New GroupBox()
        PanelAralikGunluk = New Panel() : Label17 = New Label() : DT_GUNLUKSAAT = New DateTimePicker()
        PanelAralikHaftalik = New Panel() : Label16 = New Label() : Text_HaftalikGun = New DCF_TEXT() : Label3 = New Label()
        Label2 = New Label() : DT_HAFTALIKSAAT = New DateTimePicker()
        PanelAralikAylik = New Panel() : Label13 = New Label() : Text_AylikGun = New DCF_TEXT() : Label12 = New Label()
        Label10 = New Label() : DT_AYLIKSAAT = New DateTimePicker()
        PanelAralikYillik = New Panel() : Label1 = New Label() : Text_YillikAy = New DCF_TEXT() : Label8 = New Label()
        Label6 = New Label() : Text_YillikGun = New DCF_TEXT() : Label4 = New Label()
        Label11 = New Label() : DT_YILLIKSAAT = New DateTimePicker()
        PanelAralikVade = New Panel() : Label_VadeTarih = New Label() : DT_VADE = New DateTimePicker()
        Label_VadeUyariSaat = New Label() : DT_VADESAAT = New DateTimePicker()
        Label14 = New Label()
        Label5 = New Label() : Label_ToplamOdenenTutar = New Label()
        Label24 = New Label() : Label_ToplamYapilanOdemeSayisi = New Label()
        Label18 = New Label() : Label_SonOdenenGiderTarihi = New Label() : Label_SonOdenenGiderTutari = New Label()
        Label9 = New Label() : Label_EnDusukOdenenTarih = New Label() : Label_EnDusukOdenenTutar = New Label()
        Label15 = New Label() : Label_EnYuksekOdenenTarih = New Label() : Label_EnYuksekOdenenTutar = New Label()
        Button_Kaydet = New Button() : Button_Vazgec = New Button()
        ToolTip1 = New ToolTip(components)
        SuspendLayout()

        PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        PANEL_TANIMLAR_BAR.Height = 30
        LABEL_FORMBILGI.Dock = DockStyle.Fill
        LABEL_FORMBILGI.TextAlign = ContentAlignment.MiddleLeft
        LABEL_FORMBILGI.Text = "GİDER"
        Button_Onceki.Dock = DockStyle.Right : Button_Onceki.Width = 70 : Button_Onceki.Text = "< Önceki"
        Button_Sonraki.Dock = DockStyle.Right : Button_Sonraki.Width = 70 : Button_Sonraki.Text = "Sonraki >"
        PANEL_TANIMLAR_BAR.Controls.AddRange(New Control() {LABEL_FORMBILGI, Button_Onceki, Button_Sonraki})

        TabControl1.SetBounds(0, 30, 440, 400)
        TabPage1.Text = "Gider"
        TabPage2.Text = "Ödemeler"
        TabControl1.TabPages.AddRange(New TabPage() {TabPage1, TabPage2})

        Satir(TabPage1, 0, Label21, "Kodu", Text_Kodu)
        Text_Kodu.Width = 200
        Button_KodUret.SetBounds(330, 2, 75, 22) : Button_KodUret.Text = "Kod Üret"
        TabPage1.Controls.Add(Button_KodUret)
        Satir(TabPage1, 1, Label22, "Gider Adı", Text_GiderAdi)
        Satir(TabPage1, 2, Label7, "Gider Tipi", Combo_GiderTipi)
        Combo_GiderTipi.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_GiderTipi.Items.AddRange(New Object() {"Sabit", "Değişken"})
        Satir(TabPage1, 3, Label19, "Tutar", Text_Tutar)
        Satir(TabPage1, 4, Label20, "Ödeme Aralığı", Combo_OdemeAraligi)
        Combo_OdemeAraligi.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_OdemeAraligi.Items.AddRange(New Object() {"Günlük", "Haftalık", "Aylık", "Yıllık", "Vade"})
        Check_OtomatikOdemeYap.SetBounds(125, 130, 150, 20) : Check_OtomatikOdemeYap.Text = "Otomatik Ödeme Yap"
        CheckBox_Uyar.SetBounds(285, 130, 120, 20) : CheckBox_Uyar.Text = "Uyar"
        Option_Aktif.SetBounds(125, 155, 80, 20) : Option_Aktif.Text = "Aktif" : Option_Aktif.Checked = True
        Option_Pasif.SetBounds(215, 155, 80, 20) : Option_Pasif.Text = "Pasif"
        TabPage1.Controls.AddRange(New Control() {Check_OtomatikOdemeYap, CheckBox_Uyar, Option_Aktif, Option_Pasif})

        GroupBox1.SetBounds(10, 185, 410, 170) : GroupBox1.Text = "Ödeme Aralığı"
        For Each PANEL As Panel In {PanelAralikGunluk, PanelAralikHaftalik, PanelAralikAylik, PanelAralikYillik, PanelAralikVade}
            PANEL.SetBounds(5, 18, 400, 145)
            PANEL.Visible = False
            GroupBox1.Controls.Add(PANEL)
        Next
        Satir(PanelAralikGunluk, 0, Label17, "Saat", DT_GUNLUKSAAT)
        Satir(PanelAralikHaftalik, 0, Label16, "Gün", Text_HaftalikGun)
        Ek(PanelAralikHaftalik, 0, Label3, "(1-7)")
        Satir(PanelAralikHaftalik, 1, Label2, "Saat", DT_HAFTALIKSAAT)
        Satir(PanelAralikAylik, 0, Label13, "Gün", Text_AylikGun)
        Ek(PanelAralikAylik, 0, Label12, "(1-31)")
        Satir(PanelAralikAylik, 1, Label10, "Saat", DT_AYLIKSAAT)
        Satir(PanelAralikYillik, 0, Label1, "Ay", Text_YillikAy)
        Ek(PanelAralikYillik, 0, Label8, "(1-12)")
        Satir(PanelAralikYillik, 1, Label6, "Gün", Text_YillikGun)
        Ek(PanelAralikYillik, 1, Label4, "(1-31)")
        Satir(PanelAralikYillik, 2, Label11, "Saat", DT_YILLIKSAAT)
        Satir(PanelAralikVade, 0, Label_VadeTarih, "Vade Tarihi", DT_VADE)
        Satir(PanelAralikVade, 1, Label_VadeUyariSaat, "Uyarı Saati", DT_VADESAAT)
        For Each SAAT As DateTimePicker In {DT_GUNLUKSAAT, DT_HAFTALIKSAAT, DT_AYLIKSAAT, DT_YILLIKSAAT, DT_VADESAAT}
            SAAT.Format = DateTimePickerFormat.Time
            SAAT.ShowUpDown = True
        Next
        For Each KUTU As DCF_TEXT In {Text_HaftalikGun, Text_AylikGun, Text_YillikAy, Text_YillikGun}
            KUTU.Width = 60
        Next
        TabPage1.Controls.Add(GroupBox1)

        Label14.SetBounds(10, 5, 400, 20) : Label14.Text = "Yapılan Ödemeler"
        TabPage2.Controls.Add(Label14)
        Satir(TabPage2, 1, Label5, "Toplam Ödenen", Label_ToplamOdenenTutar)
        Satir(TabPage2, 2, Label24, "Ödeme Sayısı", Label_ToplamYapilanOdemeSayisi)
        Satir(TabPage2, 3, Label18, "Son Ödeme", Label_SonOdenenGiderTarihi)
        Satir(TabPage2, 4, Label9, "En Düşük Ödeme", Label_EnDusukOdenenTarih)
        Satir(TabPage2, 5, Label15, "En Yüksek Ödeme", Label_EnYuksekOdenenTarih)
        For Each TUTAR As Label In {Label_SonOdenenGiderTutari, Label_EnDusukOdenenTutar, Label_EnYuksekOdenenTutar}
            TabPage2.Controls.Add(TUTAR)
        Next
        Label_SonOdenenGiderTarihi.Width = 130 : Label_SonOdenenGiderTutari.SetBounds(265, 79, 140, 22)
        Label_EnDusukOdenenTarih.Width = 130 : Label_EnDusukOdenenTutar.SetBounds(265, 104, 140, 22)
        Label_EnYuksekOdenenTarih.Width = 130 : Label_EnYuksekOdenenTutar.SetBounds(265, 129, 140, 22)

        Button_Kaydet.SetBounds(200, 435, 110, 28) : Button_Kaydet.Text = "Kaydet"
        Button_Vazgec.SetBounds(320, 435, 110, 28) : Button_Vazgec.Text = "Vazgeç"
        Button_Vazgec.DialogResult = DialogResult.Cancel

        ClientSize = New Size(440, 470)
        Controls.AddRange(New Control() {Button_Vazgec, Button_Kaydet, TabControl1, PANEL_TANIMLAR_BAR})
        CancelButton = Button_Vazgec
        FormBorderStyle = FormBorderStyle.FixedDialog
        KeyPreview = True
        MaximizeBox = False
        MinimizeBox = False
        Name = "GIDER_GOSTER"
        StartPosition = FormStartPosition.CenterParent
        Text = "Gider"
        ResumeLayout(False)
    End Sub

    Private Shared Sub Satir(ByVal KAP As Control, ByVal SIRA As Integer, ByVal ETIKET As Label, ByVal METIN As String, ByVal KONTROL As Control)
        ETIKET.SetBounds(10, 4 + SIRA * 25, 110, 20)
        ETIKET.Text = METIN
        KONTROL.SetBounds(125, 2 + SIRA * 25, 280, 22)
        KAP.Controls.Add(ETIKET)
        KAP.Controls.Add(KONTROL)
    End Sub

    Private Shared Sub Ek(ByVal KAP As Control, ByVal SIRA As Integer, ByVal ETIKET As Label, ByVal METIN As String)
        ETIKET.SetBounds(195, 4 + SIRA * 25, 80, 20)
        ETIKET.Text = METIN
        KAP.Controls.Add(ETIKET)
    End Sub

End Class
End Namespace
