Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KASA_KARTI_EKLE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KASA_KARTI_EKLE))
        Me.Text_Kodu = New DC_TEXT()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_KodUret = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Option_Pasif = New System.Windows.Forms.RadioButton()
        Me.Option_Aktif = New System.Windows.Forms.RadioButton()
        Me.Button_Kaydet = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Text_KasaAdi = New DC_TEXT()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_Kodu
        '
        Me.Text_Kodu.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_Kodu.Font = New System.Drawing.Font("", 9.75!)
        Me.Text_Kodu.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_Kodu.HideSelection = False
        Me.Text_Kodu.Location = New System.Drawing.Point(100, 60)
        Me.Text_Kodu.MaxLength = 20
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Text_Kodu.Size = New System.Drawing.Size(150, 22)
        Me.Text_Kodu.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Text_Kodu, "")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_KodUret
        '
        Me.Button_KodUret.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_KodUret.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_KodUret.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_KodUret.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_KodUret.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_KodUret.Font = New System.Drawing.Font("", 9.75!)
        Me.Button_KodUret.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Button_KodUret.Image = CType(resources.GetObject("Button_KodUret.Image"), System.Drawing.Image)
        Me.Button_KodUret.Location = New System.Drawing.Point(256, 59)
        Me.Button_KodUret.Name = "Button_KodUret"
        Me.Button_KodUret.Size = New System.Drawing.Size(28, 24)
        Me.Button_KodUret.TabIndex = 1
        Me.Button_KodUret.TabStop = False
        Me.Button_KodUret.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Button_KodUret, "")
        Me.Button_KodUret.UseVisualStyleBackColor = False
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(45, 62, 80)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(392, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 10
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(392, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Option_Pasif
        '
        Me.Option_Pasif.AutoSize = True
        Me.Option_Pasif.Font = New System.Drawing.Font("", 9.75!)
        Me.Option_Pasif.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Option_Pasif.Location = New System.Drawing.Point(170, 122)
        Me.Option_Pasif.Name = "Option_Pasif"
        Me.Option_Pasif.Size = New System.Drawing.Size(60, 20)
        Me.Option_Pasif.TabIndex = 4
        Me.Option_Pasif.Text = ""
        Me.ToolTip1.SetToolTip(Me.Option_Pasif, "")
        Me.Option_Pasif.UseVisualStyleBackColor = True
        '
        'Option_Aktif
        '
        Me.Option_Aktif.AutoSize = True
        Me.Option_Aktif.Checked = True
        Me.Option_Aktif.Font = New System.Drawing.Font("", 9.75!)
        Me.Option_Aktif.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Option_Aktif.Location = New System.Drawing.Point(100, 122)
        Me.Option_Aktif.Name = "Option_Aktif"
        Me.Option_Aktif.Size = New System.Drawing.Size(60, 20)
        Me.Option_Aktif.TabIndex = 3
        Me.Option_Aktif.TabStop = True
        Me.Option_Aktif.Text = ""
        Me.ToolTip1.SetToolTip(Me.Option_Aktif, "")
        Me.Option_Aktif.UseVisualStyleBackColor = True
        '
        'Button_Kaydet
        '
        Me.Button_Kaydet.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Kaydet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Kaydet.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Kaydet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Kaydet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Kaydet.Font = New System.Drawing.Font("", 9.75!)
        Me.Button_Kaydet.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Button_Kaydet.Image = CType(resources.GetObject("Button_Kaydet.Image"), System.Drawing.Image)
        Me.Button_Kaydet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Kaydet.Location = New System.Drawing.Point(184, 160)
        Me.Button_Kaydet.Name = "Button_Kaydet"
        Me.Button_Kaydet.Size = New System.Drawing.Size(95, 32)
        Me.Button_Kaydet.TabIndex = 5
        Me.Button_Kaydet.Text = ""
        Me.Button_Kaydet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Kaydet, "")
        Me.Button_Kaydet.UseVisualStyleBackColor = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(180, 180, 180)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(220, 230, 240)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("", 9.75!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(285, 160)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(95, 32)
        Me.Button_Vazgec.TabIndex = 6
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Text_KasaAdi
        '
        Me.Text_KasaAdi.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_KasaAdi.Font = New System.Drawing.Font("", 9.75!)
        Me.Text_KasaAdi.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Text_KasaAdi.HideSelection = False
        Me.Text_KasaAdi.Location = New System.Drawing.Point(100, 90)
        Me.Text_KasaAdi.MaxLength = 50
        Me.Text_KasaAdi.Name = "Text_KasaAdi"
        Me.Text_KasaAdi.Size = New System.Drawing.Size(280, 22)
        Me.Text_KasaAdi.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Text_KasaAdi, "")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'KASA_KARTI_EKLE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)
        Me.ClientSize = New System.Drawing.Size(392, 204)
        Me.Controls.Add(Me.Text_KasaAdi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Option_Pasif)
        Me.Controls.Add(Me.Option_Aktif)
        Me.Controls.Add(Me.Button_Kaydet)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Button_KodUret)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KASA_KARTI_EKLE"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ""
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Text_Kodu As DC_TEXT
    Friend WithEvents Button_KodUret As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Option_Pasif As System.Windows.Forms.RadioButton
    Friend WithEvents Option_Aktif As System.Windows.Forms.RadioButton
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Text_KasaAdi As DC_TEXT
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
