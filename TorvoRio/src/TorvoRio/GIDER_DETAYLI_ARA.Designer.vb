Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GIDER_DETAYLI_ARA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GIDER_DETAYLI_ARA))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button_Ara = New System.Windows.Forms.Button()
        Me.Combo_OdemeAraligi = New DC_COMBO()
        Me.Text_GiderAdi = New DC_TEXT()
        Me.Text_Kodu = New DC_TEXT()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Combo_OtomatikOdeme = New DC_COMBO()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DT_VADE = New System.Windows.Forms.DateTimePicker()
        Me.Check_Vade = New System.Windows.Forms.CheckBox()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(0, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(410, 40)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 8
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(410, 40)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(235, 235, 235)
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(160, 160, 160)
        Me.Button_Vazgec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(210, 225, 245)
        Me.Button_Vazgec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Vazgec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Button_Vazgec.Image = CType(resources.GetObject("Button_Vazgec.Image"), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.Location = New System.Drawing.Point(306, 210)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(92, 32)
        Me.Button_Vazgec.TabIndex = 7
        Me.Button_Vazgec.Text = ""
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        '
        'Button_Ara
        '
        Me.Button_Ara.BackColor = System.Drawing.Color.FromArgb(235, 235, 235)
        Me.Button_Ara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Ara.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(160, 160, 160)
        Me.Button_Ara.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(210, 225, 245)
        Me.Button_Ara.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Ara.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button_Ara.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Button_Ara.Image = CType(resources.GetObject("Button_Ara.Image"), System.Drawing.Image)
        Me.Button_Ara.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Ara.Location = New System.Drawing.Point(208, 210)
        Me.Button_Ara.Name = "Button_Ara"
        Me.Button_Ara.Size = New System.Drawing.Size(92, 32)
        Me.Button_Ara.TabIndex = 6
        Me.Button_Ara.Text = ""
        Me.Button_Ara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Ara.UseVisualStyleBackColor = False
        '
        'Combo_OdemeAraligi
        '
        Me.Combo_OdemeAraligi.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_OdemeAraligi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_OdemeAraligi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_OdemeAraligi.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Combo_OdemeAraligi.FormattingEnabled = True
        Me.Combo_OdemeAraligi.Items.AddRange(New Object() {"", "", "", "", ""})
        Me.Combo_OdemeAraligi.KeyEnter = True
        Me.Combo_OdemeAraligi.KeyEnterTab = True
        Me.Combo_OdemeAraligi.Location = New System.Drawing.Point(130, 115)
        Me.Combo_OdemeAraligi.Name = "Combo_OdemeAraligi"
        Me.Combo_OdemeAraligi.Size = New System.Drawing.Size(268, 23)
        Me.Combo_OdemeAraligi.TabIndex = 2
        '
        'Text_GiderAdi
        '
        Me.Text_GiderAdi.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_GiderAdi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_GiderAdi.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Text_GiderAdi.KeyEnter = True
        Me.Text_GiderAdi.Location = New System.Drawing.Point(130, 85)
        Me.Text_GiderAdi.Name = "Text_GiderAdi"
        Me.Text_GiderAdi.Size = New System.Drawing.Size(268, 21)
        Me.Text_GiderAdi.TabIndex = 1
        '
        'Text_Kodu
        '
        Me.Text_Kodu.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Text_Kodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text_Kodu.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Text_Kodu.KeyEnter = True
        Me.Text_Kodu.Location = New System.Drawing.Point(130, 55)
        Me.Text_Kodu.Name = "Text_Kodu"
        Me.Text_Kodu.Size = New System.Drawing.Size(268, 21)
        Me.Text_Kodu.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label4.Location = New System.Drawing.Point(12, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_OtomatikOdeme
        '
        Me.Combo_OtomatikOdeme.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Combo_OtomatikOdeme.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_OtomatikOdeme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Combo_OtomatikOdeme.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Combo_OtomatikOdeme.FormattingEnabled = True
        Me.Combo_OtomatikOdeme.Items.AddRange(New Object() {"", "", ""})
        Me.Combo_OtomatikOdeme.KeyEnter = True
        Me.Combo_OtomatikOdeme.KeyEnterTab = True
        Me.Combo_OtomatikOdeme.Location = New System.Drawing.Point(130, 145)
        Me.Combo_OtomatikOdeme.Name = "Combo_OtomatikOdeme"
        Me.Combo_OtomatikOdeme.Size = New System.Drawing.Size(268, 23)
        Me.Combo_OtomatikOdeme.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label1.Location = New System.Drawing.Point(12, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 21)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label3.Location = New System.Drawing.Point(12, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 21)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 21)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DT_VADE
        '
        Me.DT_VADE.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DT_VADE.Enabled = False
        Me.DT_VADE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.DT_VADE.Location = New System.Drawing.Point(130, 175)
        Me.DT_VADE.Name = "DT_VADE"
        Me.DT_VADE.Size = New System.Drawing.Size(268, 21)
        Me.DT_VADE.TabIndex = 5
        Me.DT_VADE.TabStop = False
        '
        'Check_Vade
        '
        Me.Check_Vade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_Vade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Check_Vade.ForeColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Check_Vade.Location = New System.Drawing.Point(12, 175)
        Me.Check_Vade.Name = "Check_Vade"
        Me.Check_Vade.Size = New System.Drawing.Size(112, 21)
        Me.Check_Vade.TabIndex = 4
        Me.Check_Vade.Text = ""
        Me.Check_Vade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Check_Vade.UseVisualStyleBackColor = True
        '
        'GIDER_DETAYLI_ARA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(245, 245, 245)
        Me.ClientSize = New System.Drawing.Size(410, 255)
        Me.Controls.Add(Me.Check_Vade)
        Me.Controls.Add(Me.DT_VADE)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_OtomatikOdeme)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Text_Kodu)
        Me.Controls.Add(Me.Text_GiderAdi)
        Me.Controls.Add(Me.Combo_OdemeAraligi)
        Me.Controls.Add(Me.Button_Ara)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GIDER_DETAYLI_ARA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Combo_OdemeAraligi As DC_COMBO
    Friend WithEvents Text_GiderAdi As DC_TEXT
    Friend WithEvents Text_Kodu As DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_OtomatikOdeme As DC_COMBO
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DT_VADE As System.Windows.Forms.DateTimePicker
    Friend WithEvents Check_Vade As System.Windows.Forms.CheckBox
End Class
End Namespace
