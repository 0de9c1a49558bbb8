Namespace TorvoRio
Partial Class CEK_SENET_IADE

    ''' <summary>
    ''' The return dialog's view in its plainest working form: the declared controls stacked top to
    ''' bottom, texts taken from their names.
    ''' </summary>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        PANEL_TANIMLAR_BAR = New Panel()
        LABEL_FORMBILGI = New Label()
        Panel1 = New Panel()
        Label4 = New Label() : Label_Cari = New Label()
        Label6 = New Label() : Label_CekNumarasi = New Label()
        Label15 = New Label() : Label_VadeTarihi = New Label()
        Label7 = New Label() : Label_Tutar = New Label()
        Panel_Ciro = New Panel()
        Label8 = New Label() : Label_CiroCari = New Label()
        Panel3 = New Panel()
        Label1 = New Label() : DT_TARIH = New DateTimePicker()
        Label2 = New Label() : DT_SAAT = New DateTimePicker()
        Label22 = New Label() : Text_EvrakNo = New DC_TEXT()
        Label3 = New Label() : Text_Aciklama = New DC_TEXT()
        Button_Kaydet = New Button()
        Button_Vazgec = New Button()
        Button_KayitAc = New Button()
        ToolTip1 = New ToolTip(components)
        SuspendLayout()

        PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        PANEL_TANIMLAR_BAR.Height = 30
        LABEL_FORMBILGI.Dock = DockStyle.Fill
        LABEL_FORMBILGI.TextAlign = ContentAlignment.MiddleLeft
        LABEL_FORMBILGI.Text = "ÇEK / SENET İADE"
        PANEL_TANIMLAR_BAR.Controls.Add(LABEL_FORMBILGI)

        Panel1.SetBounds(0, 30, 420, 100)
        Satir(Panel1, 0, Label4, "Cari", Label_Cari)
        Satir(Panel1, 1, Label6, "Çek Numarası", Label_CekNumarasi)
        Satir(Panel1, 2, Label15, "Vade Tarihi", Label_VadeTarihi)
        Satir(Panel1, 3, Label7, "Tutar", Label_Tutar)

        Panel_Ciro.SetBounds(0, 130, 420, 25)
        Satir(Panel_Ciro, 0, Label8, "Ciro Cari", Label_CiroCari)

        Panel3.SetBounds(0, 155, 420, 150)
        DT_SAAT.Format = DateTimePickerFormat.Time
        DT_SAAT.ShowUpDown = True
        Satir(Panel3, 0, Label1, "Tarih", DT_TARIH)
        Satir(Panel3, 1, Label2, "Saat", DT_SAAT)
        Satir(Panel3, 2, Label22, "Evrak No", Text_EvrakNo)
        Satir(Panel3, 3, Label3, "Açıklama", Text_Aciklama)
        Text_Aciklama.Multiline = True
        Text_Aciklama.Height = 50

        Button_Kaydet.SetBounds(10, 310, 120, 28) : Button_Kaydet.Text = "Kaydet"
        Button_Vazgec.SetBounds(140, 310, 120, 28) : Button_Vazgec.Text = "Vazgeç"
        Button_KayitAc.SetBounds(270, 310, 140, 28) : Button_KayitAc.Text = "Kaydı Aç"

        ClientSize = New Size(420, 350)
        Controls.AddRange(New Control() {Button_KayitAc, Button_Vazgec, Button_Kaydet, Panel3, Panel_Ciro, Panel1, PANEL_TANIMLAR_BAR})
        AcceptButton = Button_Kaydet
        CancelButton = Button_Vazgec
        FormBorderStyle = FormBorderStyle.FixedDialog
        KeyPreview = True
        MaximizeBox = False
        MinimizeBox = False
        Name = "CEK_SENET_IADE"
        StartPosition = FormStartPosition.CenterParent
        Text = "Çek / Senet İade"
        ResumeLayout(False)
    End Sub

    Private Shared Sub Satir(ByVal KAP As Control, ByVal SIRA As Integer, ByVal ETIKET As Label, ByVal METIN As String, ByVal KONTROL As Control)
        ETIKET.SetBounds(10, 4 + SIRA * 25, 110, 20)
        ETIKET.Text = METIN
        KONTROL.SetBounds(125, 2 + SIRA * 25, 280, 22)
        KAP.Controls.Add(ETIKET)
        KAP.Controls.Add(KONTROL)
    End Sub

    ''' <summary>
    ''' Leaves the dialog without saving.
    ''' </summary>
    Private Shared Sub ŞİMDİYEKADARDEĞİŞTİR(ByVal FRM As Form)
        FRM.Hide()
    End Sub

End Class
End Namespace
