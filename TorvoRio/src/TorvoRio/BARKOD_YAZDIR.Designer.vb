Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BARKOD_YAZDIR
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BARKOD_YAZDIR))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TEXT_STOKADI = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TEXT_BARKODU = New System.Windows.Forms.Label()
        Me.TEXT_KODU = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_Yazdir = New System.Windows.Forms.Button()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TEXT_ADET = New TorvoRio.DC_TEXT()
        Me.TEXT_SATISFIYATI1 = New TorvoRio.DCF_TEXT()
        Me.TEXT_SATISFIYATI2 = New TorvoRio.DCF_TEXT()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Combo_Etiketler = New TorvoRio.DC_COMBO()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 28)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 20)
        Me.Label7.TabIndex = 140
        Me.Label7.Text = "STOK ADI :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TEXT_STOKADI
        '
        Me.TEXT_STOKADI.BackColor = System.Drawing.Color.White
        Me.TEXT_STOKADI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TEXT_STOKADI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT_STOKADI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_STOKADI.Location = New System.Drawing.Point(110, 28)
        Me.TEXT_STOKADI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TEXT_STOKADI.Name = "TEXT_STOKADI"
        Me.TEXT_STOKADI.Size = New System.Drawing.Size(210, 20)
        Me.TEXT_STOKADI.TabIndex = 141
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 54)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 20)
        Me.Label5.TabIndex = 138
        Me.Label5.Text = "BARKODU :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TEXT_BARKODU
        '
        Me.TEXT_BARKODU.BackColor = System.Drawing.Color.White
        Me.TEXT_BARKODU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TEXT_BARKODU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT_BARKODU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_BARKODU.Location = New System.Drawing.Point(110, 54)
        Me.TEXT_BARKODU.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TEXT_BARKODU.Name = "TEXT_BARKODU"
        Me.TEXT_BARKODU.Size = New System.Drawing.Size(210, 20)
        Me.TEXT_BARKODU.TabIndex = 139
        '
        'TEXT_KODU
        '
        Me.TEXT_KODU.BackColor = System.Drawing.Color.White
        Me.TEXT_KODU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TEXT_KODU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT_KODU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_KODU.Location = New System.Drawing.Point(110, 80)
        Me.TEXT_KODU.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TEXT_KODU.Name = "TEXT_KODU"
        Me.TEXT_KODU.Size = New System.Drawing.Size(210, 20)
        Me.TEXT_KODU.TabIndex = 143
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 80)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 20)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "KODU :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 106)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 20)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "BIRIM CINSI :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 132)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 20)
        Me.Label8.TabIndex = 146
        Me.Label8.Text = "BIRIM FIAT :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(410, 24)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 148
        Me.Label3.Text = "BIRIM FIAT 2 :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Yazdir
        '
        Me.Button_Yazdir.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Button_Yazdir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Yazdir.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.Button_Yazdir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button_Yazdir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Yazdir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_Yazdir.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Yazdir.Image = CType(resources.GetObject("Button_Yazdir.Image"), System.Drawing.Image)
        Me.Button_Yazdir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Yazdir.Location = New System.Drawing.Point(12, 250)
        Me.Button_Yazdir.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_Yazdir.Name = "Button_Yazdir"
        Me.Button_Yazdir.Size = New System.Drawing.Size(160, 60)
        Me.Button_Yazdir.TabIndex = 26
        Me.Button_Yazdir.Text = "YAZDIR"
        Me.Button_Yazdir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Yazdir, "Etiketi yazdır")
        Me.Button_Yazdir.UseVisualStyleBackColor = False
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(1014, 60)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(1014, 60)
        Me.LABEL_FORMBILGI.TabIndex = 1
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 24)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "YAZDIRMA EKRANI"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TEXT_ADET
        '
        Me.TEXT_ADET.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TEXT_ADET.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT_ADET.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_ADET.Location = New System.Drawing.Point(526, 24)
        Me.TEXT_ADET.Name = "TEXT_ADET"
        Me.TEXT_ADET.Size = New System.Drawing.Size(60, 22)
        Me.TEXT_ADET.TabIndex = 0
        Me.TEXT_ADET.Text = "1"
        Me.TEXT_ADET.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TEXT_ADET, "Yazdırılacak etiket adedi")
        '
        'TEXT_SATISFIYATI1
        '
        Me.TEXT_SATISFIYATI1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TEXT_SATISFIYATI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT_SATISFIYATI1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_SATISFIYATI1.Location = New System.Drawing.Point(110, 132)
        Me.TEXT_SATISFIYATI1.Name = "TEXT_SATISFIYATI1"
        Me.TEXT_SATISFIYATI1.Size = New System.Drawing.Size(100, 22)
        Me.TEXT_SATISFIYATI1.TabIndex = 1
        Me.TEXT_SATISFIYATI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TEXT_SATISFIYATI2
        '
        Me.TEXT_SATISFIYATI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TEXT_SATISFIYATI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TEXT_SATISFIYATI2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEXT_SATISFIYATI2.Location = New System.Drawing.Point(220, 132)
        Me.TEXT_SATISFIYATI2.Name = "TEXT_SATISFIYATI2"
        Me.TEXT_SATISFIYATI2.Size = New System.Drawing.Size(100, 22)
        Me.TEXT_SATISFIYATI2.TabIndex = 3
        Me.TEXT_SATISFIYATI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(182, 250)
        Me.Button_Vazgec.Margin = New System.Windows.Forms.Padding(4)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(160, 60)
        Me.Button_Vazgec.TabIndex = 27
        Me.Button_Vazgec.Text = "VAZGEÇ"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Button_Vazgec, "Ekranı kapat")
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 20
        '
        'Combo_Etiketler
        '
        Me.Combo_Etiketler.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Etiketler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_Etiketler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Combo_Etiketler.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Combo_Etiketler.FormattingEnabled = True
        Me.Combo_Etiketler.IntegralHeight = False
        Me.Combo_Etiketler.Location = New System.Drawing.Point(150, 24)
        Me.Combo_Etiketler.Name = "Combo_Etiketler"
        Me.Combo_Etiketler.Size = New System.Drawing.Size(250, 24)
        Me.Combo_Etiketler.TabIndex = 149
        Me.ToolTip1.SetToolTip(Me.Combo_Etiketler, "Etiket tasarımını seçiniz")
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.TEXT_KODU)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TEXT_SATISFIYATI2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TEXT_SATISFIYATI1)
        Me.GroupBox1.Controls.Add(Me.TEXT_BARKODU)
        Me.GroupBox1.Controls.Add(Me.TEXT_STOKADI)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 170)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GENEL"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.PreviewControl1)
        Me.GroupBox2.Controls.Add(Me.Combo_Etiketler)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TEXT_ADET)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.SlateBlue
        Me.GroupBox2.Location = New System.Drawing.Point(350, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(652, 685)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ETIKET"
        '
        'PreviewControl1
        '
        Me.PreviewControl1.AutoMargin = True
        Me.PreviewControl1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PreviewControl1.Buttons = CType(((((((((((FastReport.PreviewButtons.Print Or FastReport.PreviewButtons.Open) _
            Or FastReport.PreviewButtons.Save) _
            Or FastReport.PreviewButtons.Email) _
            Or FastReport.PreviewButtons.Find) _
            Or FastReport.PreviewButtons.Zoom) _
            Or FastReport.PreviewButtons.Outline) _
            Or FastReport.PreviewButtons.PageSetup) _
            Or FastReport.PreviewButtons.Edit) _
            Or FastReport.PreviewButtons.Watermark) _
            Or FastReport.PreviewButtons.Navigator), FastReport.PreviewButtons)
        Me.PreviewControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PreviewControl1.Location = New System.Drawing.Point(6, 56)
        Me.PreviewControl1.Name = "PreviewControl1"
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(10, 10)
        Me.PreviewControl1.Size = New System.Drawing.Size(640, 623)
        Me.PreviewControl1.StatusbarVisible = True
        Me.PreviewControl1.TabIndex = 21
        Me.PreviewControl1.UIStyle = FastReport.Utils.UIStyle.VisualStudio2005
        '
        'BARKOD_YAZDIR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1014, 769)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Button_Yazdir)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BARKOD_YAZDIR"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BARKOD YAZDIR"
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TEXT_STOKADI As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TEXT_BARKODU As System.Windows.Forms.Label
    Friend WithEvents TEXT_KODU As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_Yazdir As System.Windows.Forms.Button
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TEXT_ADET As TorvoRio.DC_TEXT
    Friend WithEvents TEXT_SATISFIYATI1 As TorvoRio.DCF_TEXT
    Friend WithEvents TEXT_SATISFIYATI2 As TorvoRio.DCF_TEXT
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents Combo_Etiketler As TorvoRio.DC_COMBO
End Class
End Namespace
