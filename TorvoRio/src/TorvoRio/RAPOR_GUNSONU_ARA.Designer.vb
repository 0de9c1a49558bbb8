Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RAPOR_GUNSONU_ARA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RAPOR_GUNSONU_ARA))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DT_TARIH2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DT_TARIH1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox_NakitTahsilatlar = New System.Windows.Forms.CheckBox()
        Me.CheckBox_NakitTediyeler = New System.Windows.Forms.CheckBox()
        Me.CheckBox_BankaGirisleri = New System.Windows.Forms.CheckBox()
        Me.CheckBox_BankaCikislari = New System.Windows.Forms.CheckBox()
        Me.CheckBox_GelenHavaleler = New System.Windows.Forms.CheckBox()
        Me.CheckBox_GonderilenHavaleler = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SatisFaturalari = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SatistanIadeFaturalari = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SatilanStoklar = New System.Windows.Forms.CheckBox()
        Me.CheckBox_IadeAlinanStoklar = New System.Windows.Forms.CheckBox()
        Me.CheckBox_KasaToplamlari = New System.Windows.Forms.CheckBox()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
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
        'Label2
        '
        Me.Label2.Name = "Label2"
        '
        'DT_TARIH2
        '
        Me.DT_TARIH2.Name = "DT_TARIH2"
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        '
        'DT_TARIH1
        '
        Me.DT_TARIH1.Name = "DT_TARIH1"
        '
        'CheckBox_NakitTahsilatlar
        '
        Me.CheckBox_NakitTahsilatlar.Name = "CheckBox_NakitTahsilatlar"
        '
        'CheckBox_NakitTediyeler
        '
        Me.CheckBox_NakitTediyeler.Name = "CheckBox_NakitTediyeler"
        '
        'CheckBox_BankaGirisleri
        '
        Me.CheckBox_BankaGirisleri.Name = "CheckBox_BankaGirisleri"
        '
        'CheckBox_BankaCikislari
        '
        Me.CheckBox_BankaCikislari.Name = "CheckBox_BankaCikislari"
        '
        'CheckBox_GelenHavaleler
        '
        Me.CheckBox_GelenHavaleler.Name = "CheckBox_GelenHavaleler"
        '
        'CheckBox_GonderilenHavaleler
        '
        Me.CheckBox_GonderilenHavaleler.Name = "CheckBox_GonderilenHavaleler"
        '
        'CheckBox_SatisFaturalari
        '
        Me.CheckBox_SatisFaturalari.Name = "CheckBox_SatisFaturalari"
        '
        'CheckBox_SatistanIadeFaturalari
        '
        Me.CheckBox_SatistanIadeFaturalari.Name = "CheckBox_SatistanIadeFaturalari"
        '
        'CheckBox_SatilanStoklar
        '
        Me.CheckBox_SatilanStoklar.Name = "CheckBox_SatilanStoklar"
        '
        'CheckBox_IadeAlinanStoklar
        '
        Me.CheckBox_IadeAlinanStoklar.Name = "CheckBox_IadeAlinanStoklar"
        '
        'CheckBox_KasaToplamlari
        '
        Me.CheckBox_KasaToplamlari.Name = "CheckBox_KasaToplamlari"
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        '
        'Button_Ara
        '
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.Name = "Button_Ara"
        '
        'RAPOR_GUNSONU_ARA
        '
        Me.AcceptButton = Me.Button_Ara
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.CheckBox_KasaToplamlari)
        Me.Controls.Add(Me.CheckBox_IadeAlinanStoklar)
        Me.Controls.Add(Me.CheckBox_SatilanStoklar)
        Me.Controls.Add(Me.CheckBox_SatistanIadeFaturalari)
        Me.Controls.Add(Me.CheckBox_SatisFaturalari)
        Me.Controls.Add(Me.CheckBox_GonderilenHavaleler)
        Me.Controls.Add(Me.CheckBox_GelenHavaleler)
        Me.Controls.Add(Me.CheckBox_BankaCikislari)
        Me.Controls.Add(Me.CheckBox_BankaGirisleri)
        Me.Controls.Add(Me.CheckBox_NakitTediyeler)
        Me.Controls.Add(Me.CheckBox_NakitTahsilatlar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DT_TARIH2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DT_TARIH1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Name = "RAPOR_GUNSONU_ARA"
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DT_TARIH2 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_TARIH1 As DateTimePicker
    Friend WithEvents CheckBox_NakitTahsilatlar As CheckBox
    Friend WithEvents CheckBox_NakitTediyeler As CheckBox
    Friend WithEvents CheckBox_BankaGirisleri As CheckBox
    Friend WithEvents CheckBox_BankaCikislari As CheckBox
    Friend WithEvents CheckBox_GelenHavaleler As CheckBox
    Friend WithEvents CheckBox_GonderilenHavaleler As CheckBox
    Friend WithEvents CheckBox_SatisFaturalari As CheckBox
    Friend WithEvents CheckBox_SatistanIadeFaturalari As CheckBox
    Friend WithEvents CheckBox_SatilanStoklar As CheckBox
    Friend WithEvents CheckBox_IadeAlinanStoklar As CheckBox
    Friend WithEvents CheckBox_KasaToplamlari As CheckBox
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Button_Ara As Button
End Class
End Namespace
