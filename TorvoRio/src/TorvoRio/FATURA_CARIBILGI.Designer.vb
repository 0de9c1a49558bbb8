Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FATURA_CARIBILGI
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

#Region "WindowsFormsDesignerGenerated"
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FATURA_CARIBILGI))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Text_VergiNo = New TorvoRio.DC_TEXT()
        Me.Text_VergiDairesi = New TorvoRio.DC_TEXT()
        Me.Text_Adres = New TorvoRio.DC_TEXT()
        Me.Text_Unvani = New TorvoRio.DC_TEXT()
        Me.Text_Yetkili = New TorvoRio.DC_TEXT()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Sec = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(-1, 0)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(381, 35)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 546
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.AutoSize = True
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(16, 9)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(161, 17)
        Me.LABEL_FORMBILGI.TabIndex = 548
        Me.LABEL_FORMBILGI.Text = "CARİ BİLGİLENDİRME"
        '
        'Text_VergiNo
        '
        Me.Text_VergiNo.BackColor = System.Drawing.Color.LightCyan
        Me.Text_VergiNo.BAKIYE = False
        Me.Text_VergiNo.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Text_VergiNo.Buttons = TorvoRio.Custom_Text.Button_Style.TemizleVeSec
        Me.Text_VergiNo.DecimalNumber = 0
        Me.Text_VergiNo.ENGELLI = False
        Me.Text_VergiNo.FirstColor = System.Drawing.Color.Black
        Me.Text_VergiNo.Focus_Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Text_VergiNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_VergiNo.Image = Nothing
        Me.Text_VergiNo.LOCKED = False
        Me.Text_VergiNo.Location = New System.Drawing.Point(91, 85)
        Me.Text_VergiNo.Lock_Color = System.Drawing.Color.AliceBlue
        Me.Text_VergiNo.Multiline = False
        Me.Text_VergiNo.Name = "Text_VergiNo"
        Me.Text_VergiNo.OnlyNumeric = True
        Me.Text_VergiNo.SecondColor = System.Drawing.Color.DodgerBlue
        Me.Text_VergiNo.Size = New System.Drawing.Size(266, 20)
        Me.Text_VergiNo.Stil = TorvoRio.Custom_Text.Renk_Stil.Mavi
        Me.Text_VergiNo.TabIndex = 265
        Me.Text_VergiNo.TURU = TorvoRio.Custom_Text.Button_Type.Standart
        Me.Text_VergiNo.YazmaAlani = TorvoRio.Custom_Text.Yazma_Alani.Normal
        '
        'Text_VergiDairesi
        '
        Me.Text_VergiDairesi.BackColor = System.Drawing.Color.LightCyan
        Me.Text_VergiDairesi.BAKIYE = False
        Me.Text_VergiDairesi.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Text_VergiDairesi.Buttons = TorvoRio.Custom_Text.Button_Style.TemizleVeSec
        Me.Text_VergiDairesi.DecimalNumber = 0
        Me.Text_VergiDairesi.ENGELLI = False
        Me.Text_VergiDairesi.FirstColor = System.Drawing.Color.Black
        Me.Text_VergiDairesi.Focus_Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Text_VergiDairesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_VergiDairesi.Image = Nothing
        Me.Text_VergiDairesi.LOCKED = False
        Me.Text_VergiDairesi.Location = New System.Drawing.Point(91, 61)
        Me.Text_VergiDairesi.Lock_Color = System.Drawing.Color.AliceBlue
        Me.Text_VergiDairesi.Multiline = False
        Me.Text_VergiDairesi.Name = "Text_VergiDairesi"
        Me.Text_VergiDairesi.OnlyNumeric = False
        Me.Text_VergiDairesi.SecondColor = System.Drawing.Color.DodgerBlue
        Me.Text_VergiDairesi.Size = New System.Drawing.Size(266, 20)
        Me.Text_VergiDairesi.Stil = TorvoRio.Custom_Text.Renk_Stil.Mavi
        Me.Text_VergiDairesi.TabIndex = 264
        Me.Text_VergiDairesi.TURU = TorvoRio.Custom_Text.Button_Type.Standart
        Me.Text_VergiDairesi.YazmaAlani = TorvoRio.Custom_Text.Yazma_Alani.Normal
        '
        'Text_Adres
        '
        Me.Text_Adres.BackColor = System.Drawing.Color.LightCyan
        Me.Text_Adres.BAKIYE = False
        Me.Text_Adres.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Text_Adres.Buttons = TorvoRio.Custom_Text.Button_Style.Standart
        Me.Text_Adres.DecimalNumber = 0
        Me.Text_Adres.ENGELLI = False
        Me.Text_Adres.FirstColor = System.Drawing.Color.Black
        Me.Text_Adres.Focus_Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Text_Adres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_Adres.Image = Nothing
        Me.Text_Adres.LOCKED = False
        Me.Text_Adres.Location = New System.Drawing.Point(91, 109)
        Me.Text_Adres.Lock_Color = System.Drawing.Color.AliceBlue
        Me.Text_Adres.Multiline = True
        Me.Text_Adres.Name = "Text_Adres"
        Me.Text_Adres.OnlyNumeric = False
        Me.Text_Adres.SecondColor = System.Drawing.Color.DodgerBlue
        Me.Text_Adres.Size = New System.Drawing.Size(266, 69)
        Me.Text_Adres.Stil = TorvoRio.Custom_Text.Renk_Stil.Mavi
        Me.Text_Adres.TabIndex = 263
        Me.Text_Adres.TURU = TorvoRio.Custom_Text.Button_Type.Standart
        Me.Text_Adres.YazmaAlani = TorvoRio.Custom_Text.Yazma_Alani.Normal
        '
        'Text_Unvani
        '
        Me.Text_Unvani.BackColor = System.Drawing.Color.LightCyan
        Me.Text_Unvani.BAKIYE = False
        Me.Text_Unvani.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Text_Unvani.Buttons = TorvoRio.Custom_Text.Button_Style.Standart
        Me.Text_Unvani.DecimalNumber = 0
        Me.Text_Unvani.ENGELLI = False
        Me.Text_Unvani.FirstColor = System.Drawing.Color.Black
        Me.Text_Unvani.Focus_Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Text_Unvani.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_Unvani.Image = Nothing
        Me.Text_Unvani.LOCKED = False
        Me.Text_Unvani.Location = New System.Drawing.Point(91, 37)
        Me.Text_Unvani.Lock_Color = System.Drawing.Color.AliceBlue
        Me.Text_Unvani.Multiline = False
        Me.Text_Unvani.Name = "Text_Unvani"
        Me.Text_Unvani.OnlyNumeric = False
        Me.Text_Unvani.SecondColor = System.Drawing.Color.DodgerBlue
        Me.Text_Unvani.Size = New System.Drawing.Size(266, 20)
        Me.Text_Unvani.Stil = TorvoRio.Custom_Text.Renk_Stil.Mavi
        Me.Text_Unvani.TabIndex = 262
        Me.Text_Unvani.TURU = TorvoRio.Custom_Text.Button_Type.Standart
        Me.Text_Unvani.YazmaAlani = TorvoRio.Custom_Text.Yazma_Alani.Normal
        '
        'Text_Yetkili
        '
        Me.Text_Yetkili.BackColor = System.Drawing.Color.LightCyan
        Me.Text_Yetkili.BAKIYE = False
        Me.Text_Yetkili.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Text_Yetkili.Buttons = TorvoRio.Custom_Text.Button_Style.Standart
        Me.Text_Yetkili.DecimalNumber = 0
        Me.Text_Yetkili.ENGELLI = False
        Me.Text_Yetkili.FirstColor = System.Drawing.Color.Black
        Me.Text_Yetkili.Focus_Color = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Text_Yetkili.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text_Yetkili.Image = Nothing
        Me.Text_Yetkili.LOCKED = False
        Me.Text_Yetkili.Location = New System.Drawing.Point(91, 187)
        Me.Text_Yetkili.Lock_Color = System.Drawing.Color.AliceBlue
        Me.Text_Yetkili.Multiline = False
        Me.Text_Yetkili.Name = "Text_Yetkili"
        Me.Text_Yetkili.OnlyNumeric = False
        Me.Text_Yetkili.SecondColor = System.Drawing.Color.DodgerBlue
        Me.Text_Yetkili.Size = New System.Drawing.Size(266, 20)
        Me.Text_Yetkili.Stil = TorvoRio.Custom_Text.Renk_Stil.Mavi
        Me.Text_Yetkili.TabIndex = 266
        Me.Text_Yetkili.TURU = TorvoRio.Custom_Text.Button_Type.DepoKodu
        Me.Text_Yetkili.YazmaAlani = TorvoRio.Custom_Text.Yazma_Alani.Normal
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 12)
        Me.Label2.TabIndex = 555
        Me.Label2.Text = "Sevk Yeri [F1] :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 12)
        Me.Label1.TabIndex = 556
        Me.Label1.Text = "Adres :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 12)
        Me.Label3.TabIndex = 557
        Me.Label3.Text = "V No :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 12)
        Me.Label4.TabIndex = 558
        Me.Label4.Text = "Vergi D:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(37, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 12)
        Me.Label5.TabIndex = 559
        Me.Label5.Text = "Unvan :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Sec
        '
        Me.Button_Sec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Sec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Sec.ForeColor = System.Drawing.Color.White
        Me.Button_Sec.Image = Global.My.Resources.Resources.AKTARIM_OK
        Me.Button_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Sec.Location = New System.Drawing.Point(91, 217)
        Me.Button_Sec.Name = "Button_Sec"
        Me.Button_Sec.Size = New System.Drawing.Size(132, 30)
        Me.Button_Sec.TabIndex = 580
        Me.Button_Sec.Text = "Tamam [F5]"
        Me.Button_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Sec.UseVisualStyleBackColor = False
        Me.Button_Sec.Visible = False
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Vazgec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Vazgec.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.White
        Me.Button_Vazgec.Image = Global.My.Resources.Resources.IADE__2_
        Me.Button_Vazgec.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Vazgec.Location = New System.Drawing.Point(225, 217)
        Me.Button_Vazgec.Name = "Button_Vazgec"
        Me.Button_Vazgec.Size = New System.Drawing.Size(131, 31)
        Me.Button_Vazgec.TabIndex = 579
        Me.Button_Vazgec.Text = "Vazgeç [ESC]"
        Me.Button_Vazgec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Vazgec.UseVisualStyleBackColor = False
        Me.Button_Vazgec.Visible = False
        '
        'FATURA_CARIBILGI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(379, 255)
        Me.Controls.Add(Me.Button_Sec)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Text_VergiNo)
        Me.Controls.Add(Me.Text_VergiDairesi)
        Me.Controls.Add(Me.Text_Adres)
        Me.Controls.Add(Me.Text_Unvani)
        Me.Controls.Add(Me.Text_Yetkili)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FATURA_CARIBILGI"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
#End Region

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Text_VergiNo As TorvoRio.DC_TEXT
    Friend WithEvents Text_VergiDairesi As TorvoRio.DC_TEXT
    Friend WithEvents Text_Adres As TorvoRio.DC_TEXT
    Friend WithEvents Text_Unvani As TorvoRio.DC_TEXT
    Friend WithEvents Text_Yetkili As TorvoRio.DC_TEXT
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_Sec As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
