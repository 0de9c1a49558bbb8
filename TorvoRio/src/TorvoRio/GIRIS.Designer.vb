Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GIRIS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GIRIS))
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LIST_CALISMAYILI = New System.Windows.Forms.ListBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.BTN_OK = New System.Windows.Forms.Button()
        Me.BTN_CIK = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.COMBO_CALISMAYILI = New TorvoRio.DC_COMBO()
        Me.TEXT_SIFRE = New TorvoRio.DC_TEXT()
        Me.COMBO_KULLANICI = New TorvoRio.DC_COMBO()
        Me.COMBO_FIRMA = New TorvoRio.DC_COMBO()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'UsernameLabel
        '
        Me.UsernameLabel.AutoSize = True
        Me.UsernameLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UsernameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UsernameLabel.Location = New System.Drawing.Point(155, 108)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(60, 13)
        Me.UsernameLabel.TabIndex = 8
        Me.UsernameLabel.Text = "KULLANICI"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Controls.Add(Me.LIST_CALISMAYILI)
        Me.Panel1.Location = New System.Drawing.Point(12, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(130, 160)
        Me.Panel1.TabIndex = 7
        '
        'LIST_CALISMAYILI
        '
        Me.LIST_CALISMAYILI.FormattingEnabled = True
        Me.LIST_CALISMAYILI.Location = New System.Drawing.Point(8, 8)
        Me.LIST_CALISMAYILI.Name = "LIST_CALISMAYILI"
        Me.LIST_CALISMAYILI.Size = New System.Drawing.Size(110, 30)
        Me.LIST_CALISMAYILI.TabIndex = 0
        Me.LIST_CALISMAYILI.Visible = False
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PasswordLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PasswordLabel.Location = New System.Drawing.Point(155, 138)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(37, 13)
        Me.PasswordLabel.TabIndex = 9
        Me.PasswordLabel.Text = "ŞİFRE"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(434, 30)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 6
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(434, 30)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = "KULLANICI GİRİŞİ"
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_OK
        '
        Me.BTN_OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.BTN_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_OK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.BTN_OK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.BTN_OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_OK.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BTN_OK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_OK.Image = CType(resources.GetObject("BTN_OK.Image"), System.Drawing.Image)
        Me.BTN_OK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_OK.Location = New System.Drawing.Point(240, 170)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(85, 32)
        Me.BTN_OK.TabIndex = 4
        Me.BTN_OK.Text = "GİRİŞ"
        Me.BTN_OK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTN_OK.UseVisualStyleBackColor = False
        '
        'BTN_CIK
        '
        Me.BTN_CIK.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.BTN_CIK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CIK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.BTN_CIK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.BTN_CIK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_CIK.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BTN_CIK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_CIK.Image = CType(resources.GetObject("BTN_CIK.Image"), System.Drawing.Image)
        Me.BTN_CIK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_CIK.Location = New System.Drawing.Point(331, 170)
        Me.BTN_CIK.Name = "BTN_CIK"
        Me.BTN_CIK.Size = New System.Drawing.Size(85, 32)
        Me.BTN_CIK.TabIndex = 5
        Me.BTN_CIK.Text = "ÇIKIŞ"
        Me.BTN_CIK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTN_CIK.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(155, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "FİRMA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(155, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "ÇALIŞMA YILI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_CALISMAYILI
        '
        Me.COMBO_CALISMAYILI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.COMBO_CALISMAYILI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CALISMAYILI.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.COMBO_CALISMAYILI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.COMBO_CALISMAYILI.FormattingEnabled = True
        Me.COMBO_CALISMAYILI.IntegralHeight = False
        Me.COMBO_CALISMAYILI.Sorted = False
        Me.COMBO_CALISMAYILI.Location = New System.Drawing.Point(240, 75)
        Me.COMBO_CALISMAYILI.Name = "COMBO_CALISMAYILI"
        Me.COMBO_CALISMAYILI.Size = New System.Drawing.Size(176, 21)
        Me.COMBO_CALISMAYILI.TabIndex = 1
        '
        'TEXT_SIFRE
        '
        Me.TEXT_SIFRE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TEXT_SIFRE.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TEXT_SIFRE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_SIFRE.HideSelection = False
        Me.TEXT_SIFRE.Location = New System.Drawing.Point(240, 135)
        Me.TEXT_SIFRE.Name = "TEXT_SIFRE"
        Me.TEXT_SIFRE.Size = New System.Drawing.Size(176, 21)
        Me.TEXT_SIFRE.TabIndex = 3
        Me.TEXT_SIFRE.UseSystemPasswordChar = True
        '
        'COMBO_KULLANICI
        '
        Me.COMBO_KULLANICI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.COMBO_KULLANICI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_KULLANICI.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.COMBO_KULLANICI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.COMBO_KULLANICI.FormattingEnabled = True
        Me.COMBO_KULLANICI.IntegralHeight = False
        Me.COMBO_KULLANICI.Sorted = False
        Me.COMBO_KULLANICI.Location = New System.Drawing.Point(240, 105)
        Me.COMBO_KULLANICI.Name = "COMBO_KULLANICI"
        Me.COMBO_KULLANICI.Size = New System.Drawing.Size(176, 21)
        Me.COMBO_KULLANICI.TabIndex = 2
        '
        'COMBO_FIRMA
        '
        Me.COMBO_FIRMA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.COMBO_FIRMA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_FIRMA.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.COMBO_FIRMA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.COMBO_FIRMA.FormattingEnabled = True
        Me.COMBO_FIRMA.IntegralHeight = False
        Me.COMBO_FIRMA.Sorted = False
        Me.COMBO_FIRMA.Location = New System.Drawing.Point(240, 45)
        Me.COMBO_FIRMA.Name = "COMBO_FIRMA"
        Me.COMBO_FIRMA.Size = New System.Drawing.Size(176, 21)
        Me.COMBO_FIRMA.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(12, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "PRIVENIA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GIRIS
        '
        Me.AcceptButton = Me.BTN_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(434, 240)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.COMBO_CALISMAYILI)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TEXT_SIFRE)
        Me.Controls.Add(Me.COMBO_KULLANICI)
        Me.Controls.Add(Me.COMBO_FIRMA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BTN_CIK)
        Me.Controls.Add(Me.BTN_OK)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PasswordLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GIRIS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GİRİŞ"
        Me.Panel1.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LIST_CALISMAYILI As System.Windows.Forms.ListBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents BTN_CIK As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents COMBO_FIRMA As TorvoRio.DC_COMBO
    Friend WithEvents COMBO_KULLANICI As TorvoRio.DC_COMBO
    Friend WithEvents TEXT_SIFRE As TorvoRio.DC_TEXT
    Friend WithEvents COMBO_CALISMAYILI As TorvoRio.DC_COMBO
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace
