Namespace TorvoRio
Partial Class IRSALIYE_EKLE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IRSALIYE_EKLE))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        ' The view: every declared control created, named from its field and placed.
        Me.ClientSize = New Size(820, 640)
        Me.PANEL_TANIMLAR_BAR = New Panel()
        Me.LABEL_FORMBILGI = New Label()
        Me.Text_FaturaNo = New DC_TEXT()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Label3 = New Label()
        Me.Button_KodUret = New Button()
        Me.Label12 = New Label()
        Me.COMBO_CARI = New DC_COMBO()
        Me.Label11 = New Label()
        Me.Label1 = New Label()
        Me.DT_SAAT = New DateTimePicker()
        Me.DT_TARIH = New DateTimePicker()
        Me.Report1 = New FastReport.Report()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.Button_sorgula = New Button()
        Me.TEXT1 = New DC_TEXT()
        Me.Button_Ekle = New Button()
        Me.Button_Kaldir = New Button()
        Me.Label8 = New Label()
        Me.Button_KartiAc = New Button()
        Me.DGV_FATURA = New DataGridView()
        Me.C_STOKID = New DataGridViewTextBoxColumn()
        Me.C_KODU = New DataGridViewTextBoxColumn()
        Me.C_STOKADI = New DataGridViewTextBoxColumn()
        Me.C_MIKTAR = New DataGridViewTextBoxColumn()
        Me.C_BIRIM = New FastReport.DevComponents.DotNetBar.Controls.DataGridViewComboBoxExColumn()
        Me.C_BIRIMFIYAT = New DataGridViewTextBoxColumn()
        Me.C_INDIRIM = New DataGridViewTextBoxColumn()
        Me.C_KDV = New DataGridViewTextBoxColumn()
        Me.C_TUTAR = New DataGridViewTextBoxColumn()
        Me.Label10 = New Label()
        Me.Label_ToplamTutar = New Label()
        Me.Label_GenelToplamTutar = New Label()
        Me.Label_KdvTutari = New Label()
        Me.Label_AraTutar = New Label()
        Me.Label_IskontoTutari = New Label()
        Me.Label6 = New Label()
        Me.Label5 = New Label()
        Me.Label2 = New Label()
        Me.Label4 = New Label()
        Me.VSeperator3 = New ElleFen.ContextManager()
        Me.Text_Indirim = New TextBox()
        Me.Combo_Kdv = New DC_COMBO()
        Me.Label9 = New Label()
        Me.Combo_Indirim = New DC_COMBO()
        Me.Label7 = New Label()
        Me.Check_Temizle = New CheckBox()
        Me.Checkbox_IslemYap = New CheckBox()
        Me.CheckBox_Yazdir = New CheckBox()
        Me.Option_2SatisFiyati = New RadioButton()
        Me.Option_1SatisFiyati = New RadioButton()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.Button_Kaydet = New Button()
        Me.Button_Vazgec = New Button()
        Me.DGV_FATURA.Columns.AddRange(New DataGridViewColumn() {Me.C_STOKID, Me.C_KODU, Me.C_STOKADI, Me.C_MIKTAR, Me.C_BIRIM, Me.C_BIRIMFIYAT, Me.C_INDIRIM, Me.C_KDV, Me.C_TUTAR})
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Text = "FORMBILGI"
        Me.LABEL_FORMBILGI.AutoSize = True
        Me.Text_FaturaNo.Name = "Text_FaturaNo"
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.Button_KodUret.Name = "Button_KodUret"
        Me.Button_KodUret.Text = "Kod Uret"
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        Me.Label12.AutoSize = True
        Me.COMBO_CARI.Name = "COMBO_CARI"
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        Me.Label11.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.DT_SAAT.Name = "DT_SAAT"
        Me.DT_TARIH.Name = "DT_TARIH"
        Me.VSeperator2.Name = "VSeperator2"
        Me.Button_sorgula.Name = "Button_sorgula"
        Me.Button_sorgula.Text = "sorgula"
        Me.TEXT1.Name = "TEXT1"
        Me.Button_Ekle.Name = "Button_Ekle"
        Me.Button_Ekle.Text = "Ekle"
        Me.Button_Kaldir.Name = "Button_Kaldir"
        Me.Button_Kaldir.Text = "Kaldir"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Button_KartiAc.Name = "Button_KartiAc"
        Me.Button_KartiAc.Text = "Karti Ac"
        Me.DGV_FATURA.Name = "DGV_FATURA"
        Me.DGV_FATURA.AllowUserToAddRows = False
        Me.C_STOKID.Name = "C_STOKID"
        Me.C_STOKID.HeaderText = "STOKID"
        Me.C_KODU.Name = "C_KODU"
        Me.C_KODU.HeaderText = "KODU"
        Me.C_STOKADI.Name = "C_STOKADI"
        Me.C_STOKADI.HeaderText = "STOKADI"
        Me.C_MIKTAR.Name = "C_MIKTAR"
        Me.C_MIKTAR.HeaderText = "MIKTAR"
        Me.C_BIRIMFIYAT.Name = "C_BIRIMFIYAT"
        Me.C_BIRIMFIYAT.HeaderText = "BIRIMFIYAT"
        Me.C_INDIRIM.Name = "C_INDIRIM"
        Me.C_INDIRIM.HeaderText = "INDIRIM"
        Me.C_KDV.Name = "C_KDV"
        Me.C_KDV.HeaderText = "KDV"
        Me.C_TUTAR.Name = "C_TUTAR"
        Me.C_TUTAR.HeaderText = "TUTAR"
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        Me.Label10.AutoSize = True
        Me.Label_ToplamTutar.Name = "Label_ToplamTutar"
        Me.Label_ToplamTutar.Text = "Toplam Tutar"
        Me.Label_ToplamTutar.AutoSize = True
        Me.Label_GenelToplamTutar.Name = "Label_GenelToplamTutar"
        Me.Label_GenelToplamTutar.Text = "Genel Toplam Tutar"
        Me.Label_GenelToplamTutar.AutoSize = True
        Me.Label_KdvTutari.Name = "Label_KdvTutari"
        Me.Label_KdvTutari.Text = "Kdv Tutari"
        Me.Label_KdvTutari.AutoSize = True
        Me.Label_AraTutar.Name = "Label_AraTutar"
        Me.Label_AraTutar.Text = "Ara Tutar"
        Me.Label_AraTutar.AutoSize = True
        Me.Label_IskontoTutari.Name = "Label_IskontoTutari"
        Me.Label_IskontoTutari.Text = "Iskonto Tutari"
        Me.Label_IskontoTutari.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.VSeperator3.Name = "VSeperator3"
        Me.Text_Indirim.Name = "Text_Indirim"
        Me.Combo_Kdv.Name = "Combo_Kdv"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Combo_Indirim.Name = "Combo_Indirim"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.Check_Temizle.Name = "Check_Temizle"
        Me.Check_Temizle.Text = "Temizle"
        Me.Checkbox_IslemYap.Name = "Checkbox_IslemYap"
        Me.Checkbox_IslemYap.Text = "Islem Yap"
        Me.CheckBox_Yazdir.Name = "CheckBox_Yazdir"
        Me.CheckBox_Yazdir.Text = "Yazdir"
        Me.Option_2SatisFiyati.Name = "Option_2SatisFiyati"
        Me.Option_2SatisFiyati.Text = "2Satis Fiyati"
        Me.Option_1SatisFiyati.Name = "Option_1SatisFiyati"
        Me.Option_1SatisFiyati.Text = "1Satis Fiyati"
        Me.VSeperator1.Name = "VSeperator1"
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Text = "Kaydet"
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Text = "Vazgec"
        Me.Text_FaturaNo.Location = New Point(8, 378)
        Me.Text_FaturaNo.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Text_FaturaNo.Size = New Size(160, 22)
        Me.Text_Aciklama.Location = New Point(174, 378)
        Me.Text_Aciklama.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Text_Aciklama.Size = New Size(300, 22)
        Me.Label3.Location = New Point(480, 378)
        Me.Label3.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label3.Size = New Size(110, 20)
        Me.Button_KodUret.Location = New Point(596, 378)
        Me.Button_KodUret.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_KodUret.Size = New Size(110, 28)
        Me.Label12.Location = New Point(8, 412)
        Me.Label12.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label12.Size = New Size(110, 20)
        Me.COMBO_CARI.Location = New Point(124, 412)
        Me.COMBO_CARI.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.COMBO_CARI.Size = New Size(160, 22)
        Me.Label11.Location = New Point(290, 412)
        Me.Label11.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label11.Size = New Size(110, 20)
        Me.Label1.Location = New Point(406, 412)
        Me.Label1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label1.Size = New Size(110, 20)
        Me.DT_SAAT.Location = New Point(522, 412)
        Me.DT_SAAT.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.DT_SAAT.Size = New Size(160, 22)
        Me.DT_TARIH.Location = New Point(8, 440)
        Me.DT_TARIH.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.DT_TARIH.Size = New Size(160, 22)
        Me.VSeperator2.Location = New Point(174, 440)
        Me.VSeperator2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.VSeperator2.Size = New Size(6, 28)
        Me.Button_sorgula.Location = New Point(186, 440)
        Me.Button_sorgula.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_sorgula.Size = New Size(110, 28)
        Me.TEXT1.Location = New Point(302, 440)
        Me.TEXT1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.TEXT1.Size = New Size(160, 22)
        Me.Button_Ekle.Location = New Point(468, 440)
        Me.Button_Ekle.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Ekle.Size = New Size(110, 28)
        Me.Button_Kaldir.Location = New Point(584, 440)
        Me.Button_Kaldir.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Kaldir.Size = New Size(110, 28)
        Me.Label8.Location = New Point(8, 474)
        Me.Label8.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label8.Size = New Size(110, 20)
        Me.Button_KartiAc.Location = New Point(124, 474)
        Me.Button_KartiAc.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_KartiAc.Size = New Size(110, 28)
        Me.Label10.Location = New Point(240, 474)
        Me.Label10.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label10.Size = New Size(110, 20)
        Me.Label_ToplamTutar.Location = New Point(356, 474)
        Me.Label_ToplamTutar.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label_ToplamTutar.Size = New Size(110, 20)
        Me.Label_GenelToplamTutar.Location = New Point(472, 474)
        Me.Label_GenelToplamTutar.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label_GenelToplamTutar.Size = New Size(110, 20)
        Me.Label_KdvTutari.Location = New Point(588, 474)
        Me.Label_KdvTutari.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label_KdvTutari.Size = New Size(110, 20)
        Me.Label_AraTutar.Location = New Point(8, 508)
        Me.Label_AraTutar.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label_AraTutar.Size = New Size(110, 20)
        Me.Label_IskontoTutari.Location = New Point(124, 508)
        Me.Label_IskontoTutari.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label_IskontoTutari.Size = New Size(110, 20)
        Me.Label6.Location = New Point(240, 508)
        Me.Label6.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label6.Size = New Size(110, 20)
        Me.Label5.Location = New Point(356, 508)
        Me.Label5.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label5.Size = New Size(110, 20)
        Me.Label2.Location = New Point(472, 508)
        Me.Label2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label2.Size = New Size(110, 20)
        Me.Label4.Location = New Point(588, 508)
        Me.Label4.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label4.Size = New Size(110, 20)
        Me.VSeperator3.Location = New Point(704, 508)
        Me.VSeperator3.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.VSeperator3.Size = New Size(6, 28)
        Me.Text_Indirim.Location = New Point(8, 542)
        Me.Text_Indirim.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Text_Indirim.Size = New Size(160, 22)
        Me.Combo_Kdv.Location = New Point(174, 542)
        Me.Combo_Kdv.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Combo_Kdv.Size = New Size(160, 22)
        Me.Label9.Location = New Point(340, 542)
        Me.Label9.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label9.Size = New Size(110, 20)
        Me.Combo_Indirim.Location = New Point(456, 542)
        Me.Combo_Indirim.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Combo_Indirim.Size = New Size(160, 22)
        Me.Label7.Location = New Point(622, 542)
        Me.Label7.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Label7.Size = New Size(110, 20)
        Me.Check_Temizle.Location = New Point(8, 570)
        Me.Check_Temizle.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Check_Temizle.Size = New Size(150, 22)
        Me.Checkbox_IslemYap.Location = New Point(164, 570)
        Me.Checkbox_IslemYap.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Checkbox_IslemYap.Size = New Size(150, 22)
        Me.CheckBox_Yazdir.Location = New Point(320, 570)
        Me.CheckBox_Yazdir.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.CheckBox_Yazdir.Size = New Size(150, 22)
        Me.Option_2SatisFiyati.Location = New Point(476, 570)
        Me.Option_2SatisFiyati.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Option_2SatisFiyati.Size = New Size(150, 22)
        Me.Option_1SatisFiyati.Location = New Point(632, 570)
        Me.Option_1SatisFiyati.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Option_1SatisFiyati.Size = New Size(150, 22)
        Me.VSeperator1.Location = New Point(788, 570)
        Me.VSeperator1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.VSeperator1.Size = New Size(6, 28)
        Me.Button_Kaydet.Location = New Point(8, 604)
        Me.Button_Kaydet.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Kaydet.Size = New Size(110, 28)
        Me.Button_Vazgec.Location = New Point(124, 604)
        Me.Button_Vazgec.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Vazgec.Size = New Size(110, 28)
        Me.DGV_FATURA.Location = New Point(0, 40)
        Me.DGV_FATURA.Size = New Size(820, 330)
        Me.DGV_FATURA.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.PANEL_TANIMLAR_BAR.Size = New Size(820, 40)
        Me.PANEL_TANIMLAR_BAR.Dock = DockStyle.Top
        Me.Controls.Add(Me.DGV_FATURA)
        Me.Controls.Add(Me.Text_FaturaNo)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button_KodUret)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.COMBO_CARI)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_SAAT)
        Me.Controls.Add(Me.DT_TARIH)
        Me.Controls.Add(Me.VSeperator2)
        Me.Controls.Add(Me.Button_sorgula)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Button_Ekle)
        Me.Controls.Add(Me.Button_Kaldir)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button_KartiAc)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label_ToplamTutar)
        Me.Controls.Add(Me.Label_GenelToplamTutar)
        Me.Controls.Add(Me.Label_KdvTutari)
        Me.Controls.Add(Me.Label_AraTutar)
        Me.Controls.Add(Me.Label_IskontoTutari)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.VSeperator3)
        Me.Controls.Add(Me.Text_Indirim)
        Me.Controls.Add(Me.Combo_Kdv)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Combo_Indirim)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Check_Temizle)
        Me.Controls.Add(Me.Checkbox_IslemYap)
        Me.Controls.Add(Me.CheckBox_Yazdir)
        Me.Controls.Add(Me.Option_2SatisFiyati)
        Me.Controls.Add(Me.Option_1SatisFiyati)
        Me.Controls.Add(Me.VSeperator1)
        Me.Controls.Add(Me.Button_Kaydet)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.LABEL_FORMBILGI.Dock = DockStyle.Fill
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.Name = "IRSALIYE_EKLE"
        Me.Text = "İrsaliye"
    End Sub

End Class
End Namespace
