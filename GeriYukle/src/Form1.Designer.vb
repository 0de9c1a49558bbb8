<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_Yukle = New System.Windows.Forms.Button()
        Me.Button_Vazgec = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Separator1 = New GeriYukle.TorvoRio.Separator()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Option_Data = New System.Windows.Forms.RadioButton()
        Me.Option_Firma = New System.Windows.Forms.RadioButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(172), ActivityTree.SplitMenu(176), ActivityTree.SplitMenu(180))
        Me.Panel1.BackgroundImageLayout = CType(ActivityTree.SplitMenu(184), System.Windows.Forms.ImageLayout)
        Me.Panel1.Controls.Add(Me.LABEL_FORMBILGI)
        Me.Panel1.Dock = CType(ActivityTree.SplitMenu(188), System.Windows.Forms.DockStyle)
        Me.Panel1.Location = New System.Drawing.Point(ActivityTree.SplitMenu(192), ActivityTree.SplitMenu(196))
        Me.Panel1.Name = ProjectOptions.SplitMenu(1345)
        Me.Panel1.Size = New System.Drawing.Size(ActivityTree.SplitMenu(200), ActivityTree.SplitMenu(204))
        Me.Panel1.TabIndex = ActivityTree.SplitMenu(208)
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = SolutionConverter.SplitMenu()
        Me.LABEL_FORMBILGI.Dock = CType(ActivityTree.SplitMenu(212), System.Windows.Forms.DockStyle)
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(216), CType(ActivityTree.SplitMenu(220), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(224), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(228), Byte))
        Me.LABEL_FORMBILGI.ForeColor = DirectoryScope.SplitMenu()
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(ActivityTree.SplitMenu(232), ActivityTree.SplitMenu(236))
        Me.LABEL_FORMBILGI.Name = ProjectOptions.SplitMenu(1373)
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(ActivityTree.SplitMenu(240), ActivityTree.SplitMenu(244))
        Me.LABEL_FORMBILGI.TabIndex = ActivityTree.SplitMenu(248)
        Me.LABEL_FORMBILGI.Text = ProjectOptions.SplitMenu(1404)
        Me.LABEL_FORMBILGI.TextAlign = CType(ActivityTree.SplitMenu(252), System.Drawing.ContentAlignment)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject(ProjectOptions.SplitMenu(1425)), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(ActivityTree.SplitMenu(256), ActivityTree.SplitMenu(260))
        Me.PictureBox1.Name = ProjectOptions.SplitMenu(1460)
        Me.PictureBox1.Size = New System.Drawing.Size(ActivityTree.SplitMenu(264), ActivityTree.SplitMenu(268))
        Me.PictureBox1.SizeMode = CType(ActivityTree.SplitMenu(272), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = ActivityTree.SplitMenu(276)
        Me.PictureBox1.TabStop = ActivityTree.SplitMenu(280) <> 0
        '
        'Text1
        '
        FunctionSet.SplitMenu(Me.Text1, ActivityTree.SplitMenu(284) <> 0)
        Me.Text1.BorderStyle = CType(ActivityTree.SplitMenu(288), System.Windows.Forms.BorderStyle)
        Me.Text1.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1483), ActivityTree.am(292), CType(ActivityTree.SplitMenu(296), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(300), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(304), Byte))
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(308), ActivityTree.SplitMenu(312), ActivityTree.SplitMenu(316))
        Me.Text1.Location = New System.Drawing.Point(ActivityTree.SplitMenu(320), ActivityTree.SplitMenu(324))
        Me.Text1.Name = ProjectOptions.SplitMenu(1524)
        Me.Text1.Size = New System.Drawing.Size(ActivityTree.SplitMenu(328), ActivityTree.SplitMenu(332))
        Me.Text1.TabIndex = ActivityTree.SplitMenu(336)
        '
        'Label1
        '
        PaneContext.SplitMenu(Me.Label1, ActivityTree.SplitMenu(340) <> 0)
        Me.Label1.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1483), ActivityTree.am(344), CType(ActivityTree.SplitMenu(348), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(352), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(356), Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(360), ActivityTree.SplitMenu(364), ActivityTree.SplitMenu(368))
        Me.Label1.Location = New System.Drawing.Point(ActivityTree.SplitMenu(372), ActivityTree.SplitMenu(376))
        Me.Label1.Name = ProjectOptions.SplitMenu(1535)
        Me.Label1.Size = New System.Drawing.Size(ActivityTree.SplitMenu(380), ActivityTree.SplitMenu(384))
        Me.Label1.TabIndex = ActivityTree.SplitMenu(388)
        Me.Label1.Text = ProjectOptions.SplitMenu(1548)
        '
        'Button_Yukle
        '
        Me.Button_Yukle.BackColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(392), ActivityTree.SplitMenu(396), ActivityTree.SplitMenu(400))
        Me.Button_Yukle.Cursor = ConfigFactory.SplitMenu()
        Me.Button_Yukle.Enabled = ActivityTree.SplitMenu(404) <> 0
        ComponentInvoker.SplitMenu(Me.Button_Yukle.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(408), ActivityTree.SplitMenu(412), ActivityTree.SplitMenu(416)))
        BuilderInvoker.SplitMenu(Me.Button_Yukle.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(420), ActivityTree.SplitMenu(424), ActivityTree.SplitMenu(428)))
        Me.Button_Yukle.FlatStyle = CType(ActivityTree.SplitMenu(432), System.Windows.Forms.FlatStyle)
        Me.Button_Yukle.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(436), CType(ActivityTree.SplitMenu(440), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(444), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(448), Byte))
        Me.Button_Yukle.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(452), ActivityTree.SplitMenu(456), ActivityTree.SplitMenu(460))
        Me.Button_Yukle.Image = CType(resources.GetObject(ProjectOptions.SplitMenu(1609)), System.Drawing.Image)
        Me.Button_Yukle.ImageAlign = CType(ActivityTree.SplitMenu(464), System.Drawing.ContentAlignment)
        Me.Button_Yukle.Location = New System.Drawing.Point(ActivityTree.SplitMenu(468), ActivityTree.SplitMenu(472))
        Me.Button_Yukle.Name = ProjectOptions.SplitMenu(1646)
        Me.Button_Yukle.Size = New System.Drawing.Size(ActivityTree.SplitMenu(476), ActivityTree.SplitMenu(480))
        Me.Button_Yukle.TabIndex = ActivityTree.SplitMenu(484)
        Me.Button_Yukle.Text = ProjectOptions.SplitMenu(1671)
        Me.Button_Yukle.TextAlign = CType(ActivityTree.SplitMenu(488), System.Drawing.ContentAlignment)
        Me.Button_Yukle.UseVisualStyleBackColor = ActivityTree.SplitMenu(492) <> 0
        '
        'Button_Vazgec
        '
        Me.Button_Vazgec.BackColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(496), ActivityTree.SplitMenu(500), ActivityTree.SplitMenu(504))
        Me.Button_Vazgec.Cursor = ConfigFactory.SplitMenu()
        ComponentInvoker.SplitMenu(Me.Button_Vazgec.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(508), ActivityTree.SplitMenu(512), ActivityTree.SplitMenu(516)))
        BuilderInvoker.SplitMenu(Me.Button_Vazgec.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(520), ActivityTree.SplitMenu(524), ActivityTree.SplitMenu(528)))
        Me.Button_Vazgec.FlatStyle = CType(ActivityTree.SplitMenu(532), System.Windows.Forms.FlatStyle)
        Me.Button_Vazgec.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(536), CType(ActivityTree.SplitMenu(540), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(544), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(548), Byte))
        Me.Button_Vazgec.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(552), ActivityTree.SplitMenu(556), ActivityTree.SplitMenu(560))
        Me.Button_Vazgec.Image = CType(resources.GetObject(ProjectOptions.SplitMenu(1704)), System.Drawing.Image)
        Me.Button_Vazgec.ImageAlign = CType(ActivityTree.SplitMenu(564), System.Drawing.ContentAlignment)
        Me.Button_Vazgec.Location = New System.Drawing.Point(ActivityTree.SplitMenu(568), ActivityTree.SplitMenu(572))
        Me.Button_Vazgec.Name = ProjectOptions.SplitMenu(1743)
        Me.Button_Vazgec.Size = New System.Drawing.Size(ActivityTree.SplitMenu(576), ActivityTree.SplitMenu(580))
        Me.Button_Vazgec.TabIndex = ActivityTree.SplitMenu(584)
        Me.Button_Vazgec.Text = ProjectOptions.SplitMenu(1770)
        Me.Button_Vazgec.TextAlign = CType(ActivityTree.SplitMenu(588), System.Drawing.ContentAlignment)
        Me.Button_Vazgec.UseVisualStyleBackColor = ActivityTree.SplitMenu(592) <> 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(596), ActivityTree.SplitMenu(600), ActivityTree.SplitMenu(604))
        Me.Button1.Cursor = ConfigFactory.SplitMenu()
        ComponentInvoker.SplitMenu(Me.Button1.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(608), ActivityTree.SplitMenu(612), ActivityTree.SplitMenu(616)))
        BuilderInvoker.SplitMenu(Me.Button1.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(620), ActivityTree.SplitMenu(624), ActivityTree.SplitMenu(628)))
        Me.Button1.FlatStyle = CType(ActivityTree.SplitMenu(632), System.Windows.Forms.FlatStyle)
        Me.Button1.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(636), CType(ActivityTree.SplitMenu(640), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(644), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(648), Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(652), ActivityTree.SplitMenu(656), ActivityTree.SplitMenu(660))
        Me.Button1.Image = CType(resources.GetObject(ProjectOptions.SplitMenu(1777)), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(ActivityTree.SplitMenu(664), System.Drawing.ContentAlignment)
        Me.Button1.Location = New System.Drawing.Point(ActivityTree.SplitMenu(668), ActivityTree.SplitMenu(672))
        Me.Button1.Name = ProjectOptions.SplitMenu(1804)
        Me.Button1.Size = New System.Drawing.Size(ActivityTree.SplitMenu(676), ActivityTree.SplitMenu(680))
        Me.Button1.TabIndex = ActivityTree.SplitMenu(684)
        Me.Button1.TextAlign = CType(ActivityTree.SplitMenu(688), System.Drawing.ContentAlignment)
        Me.Button1.UseVisualStyleBackColor = ActivityTree.SplitMenu(692) <> 0
        '
        'OpenFileDialog1
        '
        PageSet.SplitMenu(Me.OpenFileDialog1, ProjectOptions.SplitMenu(1819))
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(696), ActivityTree.SplitMenu(700), ActivityTree.SplitMenu(704))
        Me.Button2.Cursor = ConfigFactory.SplitMenu()
        ComponentInvoker.SplitMenu(Me.Button2.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(708), ActivityTree.SplitMenu(712), ActivityTree.SplitMenu(716)))
        BuilderInvoker.SplitMenu(Me.Button2.FlatAppearance, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(720), ActivityTree.SplitMenu(724), ActivityTree.SplitMenu(728)))
        Me.Button2.FlatStyle = CType(ActivityTree.SplitMenu(732), System.Windows.Forms.FlatStyle)
        Me.Button2.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(736), CType(ActivityTree.SplitMenu(740), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(744), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(748), Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(752), ActivityTree.SplitMenu(756), ActivityTree.SplitMenu(760))
        Me.Button2.Image = CType(resources.GetObject(ProjectOptions.SplitMenu(1886)), System.Drawing.Image)
        Me.Button2.ImageAlign = CType(ActivityTree.SplitMenu(764), System.Drawing.ContentAlignment)
        Me.Button2.Location = New System.Drawing.Point(ActivityTree.SplitMenu(768), ActivityTree.SplitMenu(772))
        Me.Button2.Name = ProjectOptions.SplitMenu(1913)
        Me.Button2.Size = New System.Drawing.Size(ActivityTree.SplitMenu(776), ActivityTree.SplitMenu(780))
        Me.Button2.TabIndex = ActivityTree.SplitMenu(784)
        Me.Button2.TextAlign = CType(ActivityTree.SplitMenu(788), System.Drawing.ContentAlignment)
        Me.Button2.UseVisualStyleBackColor = ActivityTree.SplitMenu(792) <> 0
        '
        'Label2
        '
        FunctionSet.SplitMenu(Me.Label2, ActivityTree.SplitMenu(796) <> 0)
        Me.Label2.BorderStyle = CType(ActivityTree.SplitMenu(800), System.Windows.Forms.BorderStyle)
        Me.Label2.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1483), ActivityTree.am(804), CType(ActivityTree.SplitMenu(808), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(812), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(816), Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(820), ActivityTree.SplitMenu(824), ActivityTree.SplitMenu(828))
        Me.Label2.Location = New System.Drawing.Point(ActivityTree.SplitMenu(832), ActivityTree.SplitMenu(836))
        Me.Label2.Name = ProjectOptions.SplitMenu(1928)
        Me.Label2.Size = New System.Drawing.Size(ActivityTree.SplitMenu(840), ActivityTree.SplitMenu(844))
        Me.Label2.TabIndex = ActivityTree.SplitMenu(848)
        '
        'Label3
        '
        PaneContext.SplitMenu(Me.Label3, ActivityTree.SplitMenu(852) <> 0)
        Me.Label3.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1483), ActivityTree.am(856), CType(ActivityTree.SplitMenu(860), System.Drawing.FontStyle), CType(ActivityTree.SplitMenu(864), System.Drawing.GraphicsUnit), CType(ActivityTree.SplitMenu(868), Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(872), ActivityTree.SplitMenu(876), ActivityTree.SplitMenu(880))
        Me.Label3.Location = New System.Drawing.Point(ActivityTree.SplitMenu(884), ActivityTree.SplitMenu(888))
        Me.Label3.Name = ProjectOptions.SplitMenu(1941)
        Me.Label3.Size = New System.Drawing.Size(ActivityTree.SplitMenu(892), ActivityTree.SplitMenu(896))
        Me.Label3.TabIndex = ActivityTree.SplitMenu(900)
        Me.Label3.Text = ProjectOptions.SplitMenu(1954)
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = CType(ActivityTree.SplitMenu(904), System.Environment.SpecialFolder)
        '
        'Option_Data
        '
        Me.Option_Data.AutoSize = ActivityTree.SplitMenu(908) <> 0
        Me.Option_Data.Checked = ActivityTree.SplitMenu(912) <> 0
        Me.Option_Data.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(916), CType(ActivityTree.SplitMenu(920), System.Drawing.FontStyle))
        Me.Option_Data.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(924), ActivityTree.SplitMenu(928), ActivityTree.SplitMenu(932))
        Me.Option_Data.Location = New System.Drawing.Point(ActivityTree.SplitMenu(936), ActivityTree.SplitMenu(940))
        Me.Option_Data.Name = ProjectOptions.SplitMenu(2007)
        Me.Option_Data.Size = New System.Drawing.Size(ActivityTree.SplitMenu(944), ActivityTree.SplitMenu(948))
        Me.Option_Data.TabIndex = ActivityTree.SplitMenu(952)
        Me.Option_Data.TabStop = ActivityTree.SplitMenu(956) <> 0
        Me.Option_Data.Text = ProjectOptions.SplitMenu(2030)
        Me.Option_Data.UseVisualStyleBackColor = ActivityTree.SplitMenu(960) <> 0
        '
        'Option_Firma
        '
        Me.Option_Firma.AutoSize = ActivityTree.SplitMenu(964) <> 0
        Me.Option_Firma.Font = New System.Drawing.Font(ProjectOptions.SplitMenu(1358), ActivityTree.am(968), CType(ActivityTree.SplitMenu(972), System.Drawing.FontStyle))
        Me.Option_Firma.ForeColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(976), ActivityTree.SplitMenu(980), ActivityTree.SplitMenu(984))
        Me.Option_Firma.Location = New System.Drawing.Point(ActivityTree.SplitMenu(988), ActivityTree.SplitMenu(992))
        Me.Option_Firma.Name = ProjectOptions.SplitMenu(2081)
        Me.Option_Firma.Size = New System.Drawing.Size(ActivityTree.SplitMenu(996), ActivityTree.SplitMenu(1000))
        Me.Option_Firma.TabIndex = ActivityTree.SplitMenu(1004)
        Me.Option_Firma.Text = ProjectOptions.SplitMenu(2106)
        Me.Option_Firma.UseVisualStyleBackColor = ActivityTree.SplitMenu(1008) <> 0
        '
        'Separator1
        '
        ToolbarInvoker.SplitMenu(Me.Separator1, System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(1012), ActivityTree.SplitMenu(1016), ActivityTree.SplitMenu(1020)))
        Me.Separator1.Location = New System.Drawing.Point(ActivityTree.SplitMenu(1024), ActivityTree.SplitMenu(1028))
        Me.Separator1.Name = ProjectOptions.SplitMenu(2159)
        Me.Separator1.Size = New System.Drawing.Size(ActivityTree.SplitMenu(1032), ActivityTree.SplitMenu(1036))
        Me.Separator1.TabIndex = ActivityTree.SplitMenu(1040)
        '
        'Form1
        '
        Me.AcceptButton = Me.Button_Yukle
        Me.AutoScaleDimensions = New System.Drawing.SizeF(ActivityTree.am(1044), ActivityTree.am(1048))
        Me.AutoScaleMode = CType(ActivityTree.SplitMenu(1052), System.Windows.Forms.AutoScaleMode)
        Me.BackColor = System.Drawing.Color.FromArgb(ActivityTree.SplitMenu(1056), ActivityTree.SplitMenu(1060), ActivityTree.SplitMenu(1064))
        Me.ClientSize = New System.Drawing.Size(ActivityTree.SplitMenu(1068), ActivityTree.SplitMenu(1072))
        Me.Controls.Add(Me.Option_Data)
        Me.Controls.Add(Me.Option_Firma)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button_Yukle)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Button_Vazgec)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = CType(ActivityTree.SplitMenu(1076), System.Windows.Forms.FormBorderStyle)
        ReferenceInfo.SplitMenu(Me, ActivityTree.SplitMenu(1080) <> 0)
        FileList.SplitMenu(Me, ActivityTree.SplitMenu(1084) <> 0)
        TemplateOptions.SplitMenu(Me, ActivityTree.SplitMenu(1088) <> 0)
        Me.Name = ProjectOptions.SplitMenu(2180)
        BookmarkType.SplitMenu(Me, ActivityTree.SplitMenu(1092) <> 0)
        Me.StartPosition = CType(ActivityTree.SplitMenu(1096), System.Windows.Forms.FormStartPosition)
        Me.Text = ProjectOptions.SplitMenu(1404)
        Me.Panel1.ResumeLayout(ActivityTree.SplitMenu(1100) <> 0)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(ActivityTree.SplitMenu(1104) <> 0)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Yukle As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Separator1 As GeriYukle.TorvoRio.Separator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Option_Data As System.Windows.Forms.RadioButton
    Friend WithEvents Option_Firma As System.Windows.Forms.RadioButton
End Class
