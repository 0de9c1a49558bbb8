Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GIDERLER_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Combo_Banka = New DC_COMBO()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Combo_Kasa = New DC_COMBO()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DT_SAAT = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text_Aciklama = New DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Label_OdemeAraligi = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label_GiderTutar = New System.Windows.Forms.Label()
        Me.Text_Tutar = New DCF_TEXT()
        Me.Label_VadeTarihi = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Combo_Gider = New DC_COMBO()
        Me.Button_GiderSec = New System.Windows.Forms.Button()
        Me.Label_GiderTipi = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text_EvrakNo = New DC_TEXT()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_KasaSec = New System.Windows.Forms.Button()
        Me.Button_BankaSec = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        '
        'GIDERLER_HAREKET_EKLE
        '
        Me.Controls.Add(Me.Button_BankaSec)
        Me.Controls.Add(Me.Button_KasaSec)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text_EvrakNo)
        Me.Controls.Add(Me.Label_GiderTipi)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button_GiderSec)
        Me.Controls.Add(Me.Combo_Gider)
        Me.Controls.Add(Me.Label_VadeTarihi)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label_GiderTutar)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label_OdemeAraligi)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Kaydet)
        Me.Controls.Add(Me.Text_Tutar)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Text_Aciklama)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DT_TARIH)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DT_SAAT)
        Me.Controls.Add(Me.Combo_Kasa)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Combo_Banka)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DT_SAAT As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Label_OdemeAraligi As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_GiderTutar As System.Windows.Forms.Label
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents Label_VadeTarihi As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Combo_Gider As DC_COMBO
    Friend WithEvents Button_GiderSec As System.Windows.Forms.Button
    Friend WithEvents Label_GiderTipi As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
End Class
End Namespace
