Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CARI_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CARI_DETAYLI_ARA))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Combo_Filtre = New TorvoRio.DC_COMBO()
        Me.Combo_Durum = New TorvoRio.DC_COMBO()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Text_Ilce = New TorvoRio.DC_TEXT()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Text_Il = New TorvoRio.DC_TEXT()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Combo_Grup = New TorvoRio.DC_COMBO()
        Me.Text_Unvani = New TorvoRio.DC_TEXT()
        Me.Text_Yetkili = New TorvoRio.DC_TEXT()
        Me.Text_Kodu = New TorvoRio.DC_TEXT()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        '
        'Combo_Filtre
        '
        Me.Combo_Filtre.FormattingEnabled = True
        Me.Combo_Filtre.Items.AddRange(New Object() {"", "", "", ""})
        Me.Combo_Filtre.Name = "Combo_Filtre"
        '
        'Combo_Durum
        '
        Me.Combo_Durum.FormattingEnabled = True
        Me.Combo_Durum.Name = "Combo_Durum"
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Name = "Button_Vazgec"
        '
        'Button_Ara
        '
        Me.Button_Ara.Name = "Button_Ara"
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        '
        'Text_Ilce
        '
        Me.Text_Ilce.Name = "Text_Ilce"
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        '
        'Text_Il
        '
        Me.Text_Il.Name = "Text_Il"
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        '
        'Combo_Grup
        '
        Me.Combo_Grup.FormattingEnabled = True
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
        'Label10
        '
        Me.Label10.Name = "Label10"
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        '
        'CARI_DETAYLI_ARA
        '
        Me.Controls.Add(Me.Text_Ilce)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Text_Il)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Combo_Grup)
        Me.Controls.Add(Me.Text_Unvani)
        Me.Controls.Add(Me.Text_Yetkili)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_Filtre)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Combo_Durum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.KeyPreview = True
        Me.Name = "CARI_DETAYLI_ARA"
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As TorvoRio.DC_COMBO
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Combo_Durum As TorvoRio.DC_COMBO
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Text_Ilce As TorvoRio.DC_TEXT
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_Il As TorvoRio.DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Combo_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Text_Unvani As TorvoRio.DC_TEXT
    Friend WithEvents Text_Yetkili As TorvoRio.DC_TEXT
    Friend WithEvents Text_Kodu As TorvoRio.DC_TEXT
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
