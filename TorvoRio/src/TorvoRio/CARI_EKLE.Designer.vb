Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CARI_EKLE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Combo_Grup = New DC_COMBO()
        Me.Text_Unvani = New DC_TEXT()
        Me.Text_Yetkili = New DC_TEXT()
        Me.Text_Kodu = New DC_TEXT()
        Me.Check_Temizle = New System.Windows.Forms.CheckBox()
        Me.Option_Pasif = New System.Windows.Forms.RadioButton()
        Me.Option_Aktif = New System.Windows.Forms.RadioButton()
        Me.Button_KodUret = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LABEL_ISLEMBILGI = New System.Windows.Forms.Label()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text_Faks = New DC_TEXT()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Eposta = New DC_TEXT()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text_Adres = New DC_TEXT()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Text_Il = New DC_TEXT()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Text_Ilce = New DC_TEXT()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Text_VergiDairesi = New DC_TEXT()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Text_VergiNo = New DC_TEXT()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text_Bonus_Barkodu = New DC_TEXT()
        Me.Button_BarkodUret = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Text_Bonus_Yuzdesi = New DC_TEXT()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Text_Telefon = New DCF_TEXT()
        Me.Separator2 = New Separator()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_Ekle_Grup = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Combo_Grup
        '
        Me.Combo_Grup.Name = "Combo_Grup"
        '
        'Text_Unvani
        '
        Me.Text_Unvani.Name = "Text_Unvani"
        '
        'Text_Yetkili
        '
        Me.Text_Yetkili.Name = "Text_Yetkili"
        '
        'Text_Kodu
        '
        Me.Text_Kodu.Name = "Text_Kodu"
        '
        'Check_Temizle
        '
        Me.Check_Temizle.Name = "Check_Temizle"
        '
        'Option_Pasif
        '
        Me.Option_Pasif.Name = "Option_Pasif"
        '
        'Option_Aktif
        '
        Me.Option_Aktif.Checked = True
        Me.Option_Aktif.Name = "Option_Aktif"
        '
        'Button_KodUret
        '
        Me.Button_KodUret.Name = "Button_KodUret"
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        '
        'Button_Kaydet
        '
        Me.Button_Kaydet.Name = "Button_Kaydet"
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Name = "Button_Vazgec"
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        '
        'LABEL_ISLEMBILGI
        '
        Me.LABEL_ISLEMBILGI.Name = "LABEL_ISLEMBILGI"
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_ISLEMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        '
        'Text_Faks
        '
        Me.Text_Faks.Name = "Text_Faks"
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        '
        'Text_Eposta
        '
        Me.Text_Eposta.Name = "Text_Eposta"
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        '
        'Text_Adres
        '
        Me.Text_Adres.Name = "Text_Adres"
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        '
        'Text_Il
        '
        Me.Text_Il.Name = "Text_Il"
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        '
        'Text_Ilce
        '
        Me.Text_Ilce.Name = "Text_Ilce"
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        '
        'Text_VergiDairesi
        '
        Me.Text_VergiDairesi.Name = "Text_VergiDairesi"
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        '
        'Text_VergiNo
        '
        Me.Text_VergiNo.Name = "Text_VergiNo"
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        '
        'Text_Bonus_Barkodu
        '
        Me.Text_Bonus_Barkodu.Name = "Text_Bonus_Barkodu"
        '
        'Button_BarkodUret
        '
        Me.Button_BarkodUret.Name = "Button_BarkodUret"
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        '
        'Text_Bonus_Yuzdesi
        '
        Me.Text_Bonus_Yuzdesi.Name = "Text_Bonus_Yuzdesi"
        Me.Text_Bonus_Yuzdesi.Text = "0"
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        '
        'Text_Telefon
        '
        Me.Text_Telefon.Name = "Text_Telefon"
        '
        'Separator2
        '
        Me.Separator2.Name = "Separator2"
        '
        'Button_Ekle_Grup
        '
        Me.Button_Ekle_Grup.Name = "Button_Ekle_Grup"
        '
        'CARI_EKLE
        '
        Me.Controls.Add(Me.Button_Ekle_Grup)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Separator2)
        Me.Controls.Add(Me.Text_Telefon)
        Me.Controls.Add(Me.Text_Bonus_Yuzdesi)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Text_Bonus_Barkodu)
        Me.Controls.Add(Me.Button_BarkodUret)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Text_VergiNo)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text_VergiDairesi)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Text_Ilce)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Text_Il)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Text_Adres)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Text_Eposta)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Text_Faks)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo_Grup)
        Me.Controls.Add(Me.Text_Unvani)
        Me.Controls.Add(Me.Text_Yetkili)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Check_Temizle)
        Me.Controls.Add(Me.Option_Pasif)
        Me.Controls.Add(Me.Option_Aktif)
        Me.Controls.Add(Me.Button_KodUret)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button_Kaydet)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.KeyPreview = True
        Me.Name = "CARI_EKLE"
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Combo_Grup As DC_COMBO
    Friend WithEvents Text_Unvani As DC_TEXT
    Friend WithEvents Text_Yetkili As DC_TEXT
    Friend WithEvents Text_Kodu As DC_TEXT
    Friend WithEvents Check_Temizle As System.Windows.Forms.CheckBox
    Friend WithEvents Option_Pasif As System.Windows.Forms.RadioButton
    Friend WithEvents Option_Aktif As System.Windows.Forms.RadioButton
    Friend WithEvents Button_KodUret As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text_Faks As DC_TEXT
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Eposta As DC_TEXT
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text_Adres As DC_TEXT
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_Il As DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_Ilce As DC_TEXT
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_VergiDairesi As DC_TEXT
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Text_VergiNo As DC_TEXT
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text_Bonus_Barkodu As DC_TEXT
    Friend WithEvents Button_BarkodUret As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Text_Bonus_Yuzdesi As DC_TEXT
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Text_Telefon As DCF_TEXT
    Friend WithEvents Separator2 As Separator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button_Ekle_Grup As System.Windows.Forms.Button
End Class
End Namespace
