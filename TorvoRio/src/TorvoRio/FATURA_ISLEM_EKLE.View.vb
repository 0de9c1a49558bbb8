Namespace TorvoRio
Partial Public Class FATURA_ISLEM_EKLE

    ''' <summary>
    ''' The view of FATURA_ISLEM_EKLE: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.ClientSize = New Size(480, 380)
        Me.Button_Vazgec = New Button()
        Me.Combo_Hesap = New DC_COMBO()
        Me.Label1 = New Label()
        Me.Panel1 = New Panel()
        Me.Button_CekDuzenle = New Button()
        Me.Text_KesideYeri = New DC_TEXT()
        Me.Label9 = New Label()
        Me.Text_Numarasi = New DC_TEXT()
        Me.Label8 = New Label()
        Me.Label5 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label7 = New Label()
        Me.DT_VADE = New DateTimePicker()
        Me.Panel2 = New Panel()
        Me.Panel3 = New Panel()
        Me.Text_Tutar = New DCF_TEXT()
        Me.Label4 = New Label()
        Me.BTN_EKLE = New Button()
        Me.Label6 = New Label()
        Me.DT_TARIH = New DateTimePicker()
        Me.DT_SAAT = New DateTimePicker()
        Me.Label2 = New Label()
        Me.Panel4 = New Panel()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Label3 = New Label()
        Me.TAB_ISLEM = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.TAB_ISLEM.TabPages.AddRange(New TabPage() {Me.TabPage1, Me.TabPage2})
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Text = "Vazgec"
        Me.Combo_Hesap.Name = "Combo_Hesap"
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.Panel1.Name = "Panel1"
        Me.Button_CekDuzenle.Name = "Button_CekDuzenle"
        Me.Button_CekDuzenle.Text = "Cek Duzenle"
        Me.Text_KesideYeri.Name = "Text_KesideYeri"
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = True
        Me.Text_Numarasi.Name = "Text_Numarasi"
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = True
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = True
        Me.DT_VADE.Name = "DT_VADE"
        Me.Panel2.Name = "Panel2"
        Me.Panel3.Name = "Panel3"
        Me.Text_Tutar.Name = "Text_Tutar"
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = True
        Me.BTN_EKLE.Name = "BTN_EKLE"
        Me.BTN_EKLE.Text = "EKLE"
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = True
        Me.DT_TARIH.Name = "DT_TARIH"
        Me.DT_SAAT.Name = "DT_SAAT"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = True
        Me.Panel4.Name = "Panel4"
        Me.Text_Aciklama.Name = "Text_Aciklama"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = True
        Me.TAB_ISLEM.Name = "TAB_ISLEM"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Tab Page1"
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Tab Page2"
        Me.Button_Vazgec.Location = New Point(8, 344)
        Me.Button_Vazgec.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.Button_Vazgec.Size = New Size(110, 28)
        Me.BTN_EKLE.Location = New Point(124, 344)
        Me.BTN_EKLE.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.BTN_EKLE.Size = New Size(110, 28)
        Me.TAB_ISLEM.Location = New Point(0, 0)
        Me.TAB_ISLEM.Size = New Size(480, 336)
        Me.TAB_ISLEM.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.Add(Me.TAB_ISLEM)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.BTN_EKLE)
        Me.Combo_Hesap.Location = New Point(8, 8)
        Me.Combo_Hesap.Size = New Size(160, 22)
        Me.Label1.Location = New Point(174, 8)
        Me.Label1.Size = New Size(110, 20)
        Me.Panel1.Controls.Add(Me.Combo_Hesap)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Button_CekDuzenle.Location = New Point(8, 8)
        Me.Button_CekDuzenle.Size = New Size(110, 28)
        Me.Text_KesideYeri.Location = New Point(124, 8)
        Me.Text_KesideYeri.Size = New Size(160, 22)
        Me.Label9.Location = New Point(290, 8)
        Me.Label9.Size = New Size(110, 20)
        Me.Text_Numarasi.Location = New Point(8, 42)
        Me.Text_Numarasi.Size = New Size(160, 22)
        Me.Label8.Location = New Point(174, 42)
        Me.Label8.Size = New Size(110, 20)
        Me.Label5.Location = New Point(290, 42)
        Me.Label5.Size = New Size(110, 20)
        Me.NumericUpDown1.Location = New Point(8, 70)
        Me.NumericUpDown1.Size = New Size(80, 22)
        Me.Label7.Location = New Point(94, 70)
        Me.Label7.Size = New Size(110, 20)
        Me.DT_VADE.Location = New Point(210, 70)
        Me.DT_VADE.Size = New Size(160, 22)
        Me.Panel2.Controls.Add(Me.Button_CekDuzenle)
        Me.Panel2.Controls.Add(Me.Text_KesideYeri)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Text_Numarasi)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.NumericUpDown1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.DT_VADE)
        Me.Label6.Location = New Point(8, 8)
        Me.Label6.Size = New Size(110, 20)
        Me.DT_TARIH.Location = New Point(124, 8)
        Me.DT_TARIH.Size = New Size(160, 22)
        Me.DT_SAAT.Location = New Point(290, 8)
        Me.DT_SAAT.Size = New Size(160, 22)
        Me.Label2.Location = New Point(8, 36)
        Me.Label2.Size = New Size(110, 20)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.DT_TARIH)
        Me.Panel3.Controls.Add(Me.DT_SAAT)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Text_Tutar.Location = New Point(8, 8)
        Me.Text_Tutar.Size = New Size(160, 22)
        Me.Label4.Location = New Point(174, 8)
        Me.Label4.Size = New Size(110, 20)
        Me.Text_Aciklama.Location = New Point(8, 36)
        Me.Text_Aciklama.Size = New Size(300, 22)
        Me.Label3.Location = New Point(314, 36)
        Me.Label3.Size = New Size(110, 20)
        Me.Panel4.Controls.Add(Me.Text_Tutar)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Text_Aciklama)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel1.Location = New Point(8, 8)
        Me.Panel1.Size = New Size(440, 40)
        Me.Panel3.Location = New Point(8, 54)
        Me.Panel3.Size = New Size(440, 40)
        Me.Panel4.Location = New Point(8, 100)
        Me.Panel4.Size = New Size(440, 80)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.Panel2.Location = New Point(8, 8)
        Me.Panel2.Size = New Size(440, 120)
        Me.TabPage2.Controls.Add(Me.Panel2)
        AddHandler Me.Load, AddressOf FATURA_ISLEM_EKLE_Load
        Me.Name = "FATURA_ISLEM_EKLE"
        Me.Text = "Fatura İşlem Ekle"
    End Sub
End Class
End Namespace
