Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KILIT_AC
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Required by the Windows Form Designer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBL_KULLANICI As System.Windows.Forms.Label
    Friend WithEvents TEXT_SIFRE As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents BTN_OK As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KILIT_AC))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TEXT_SIFRE = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LBL_KULLANICI = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.BTN_OK = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(543918)), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = ElleFen.IconSet.SplitMenu(370748)
        Me.PictureBox1.Dock = ElleFen.IconSet.SplitMenu(370752)
        Me.PictureBox1.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(370756), ElleFen.IconSet.SplitMenu(370760))
        Me.PictureBox1.Name = ElleFen.NodeService.SplitMenu(420747)
        Me.PictureBox1.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(370764), ElleFen.IconSet.SplitMenu(370768))
        Me.PictureBox1.TabIndex = ElleFen.IconSet.SplitMenu(370772)
        Me.PictureBox1.TabStop = ElleFen.IconSet.SplitMenu(370776)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(370780), ElleFen.IconSet.SplitMenu(370784), ElleFen.IconSet.SplitMenu(370788))
        Me.Panel1.BorderStyle = ElleFen.IconSet.SplitMenu(370792)
        Me.Panel1.Controls.Add(Me.TEXT_SIFRE)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LBL_KULLANICI)
        Me.Panel1.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(370796), ElleFen.IconSet.SplitMenu(370800))
        Me.Panel1.Name = ElleFen.NodeService.SplitMenu(317592)
        Me.Panel1.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(370804), ElleFen.IconSet.SplitMenu(370808))
        Me.Panel1.TabIndex = ElleFen.IconSet.SplitMenu(370812)
        Me.Panel1.TabStop = ElleFen.IconSet.SplitMenu(370816)
        '
        'TEXT_SIFRE
        '
        Me.TEXT_SIFRE.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(370820))
        Me.TEXT_SIFRE.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(370824), ElleFen.IconSet.SplitMenu(370828))
        Me.TEXT_SIFRE.Name = ElleFen.NodeService.SplitMenu(437409)
        Me.TEXT_SIFRE.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(370832), ElleFen.IconSet.SplitMenu(370836))
        Me.TEXT_SIFRE.TabIndex = ElleFen.IconSet.SplitMenu(370840)
        Me.TEXT_SIFRE.UseSystemPasswordChar = ElleFen.IconSet.SplitMenu(370844)
        '
        'Label2
        '
        Me.Label2.AutoSize = ElleFen.IconSet.SplitMenu(370848)
        Me.Label2.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(370852))
        Me.Label2.ForeColor = ElleFen.ContextConverter.SplitMenu()
        Me.Label2.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(370856), ElleFen.IconSet.SplitMenu(370860))
        Me.Label2.Name = ElleFen.NodeService.SplitMenu(313619)
        Me.Label2.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(370864), ElleFen.IconSet.SplitMenu(370868))
        Me.Label2.TabIndex = ElleFen.IconSet.SplitMenu(370872)
        Me.Label2.Text = ElleFen.NodeService.SplitMenu(550494)
        '
        'LBL_KULLANICI
        '
        Me.LBL_KULLANICI.Dock = ElleFen.IconSet.SplitMenu(370876)
        Me.LBL_KULLANICI.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(370880), CType(ElleFen.IconSet.SplitMenu(370884), System.Drawing.FontStyle), CType(ElleFen.IconSet.SplitMenu(370888), System.Drawing.GraphicsUnit), CType(ElleFen.IconSet.SplitMenu(370892), Byte))
        Me.LBL_KULLANICI.ForeColor = ElleFen.FileProviderPartitionSettings.SplitMenu()
        Me.LBL_KULLANICI.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(370896), ElleFen.IconSet.SplitMenu(370900))
        Me.LBL_KULLANICI.Name = ElleFen.NodeService.SplitMenu(549550)
        Me.LBL_KULLANICI.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(370904), ElleFen.IconSet.SplitMenu(370908))
        Me.LBL_KULLANICI.TabIndex = ElleFen.IconSet.SplitMenu(370912)
        Me.LBL_KULLANICI.Text = ElleFen.NodeService.SplitMenu(550505)
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = ElleFen.IconSet.SplitMenu(370916)
        Me.CheckBox1.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(370920))
        Me.CheckBox1.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(370924), ElleFen.IconSet.SplitMenu(370928))
        Me.CheckBox1.Name = ElleFen.NodeService.SplitMenu(397248)
        Me.CheckBox1.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(370932), ElleFen.IconSet.SplitMenu(370936))
        Me.CheckBox1.TabIndex = ElleFen.IconSet.SplitMenu(370940)
        Me.CheckBox1.TabStop = ElleFen.IconSet.SplitMenu(370944)
        Me.CheckBox1.Text = ElleFen.NodeService.SplitMenu(550528)
        Me.CheckBox1.UseVisualStyleBackColor = ElleFen.IconSet.SplitMenu(370948)
        '
        'BTN_OK
        '
        Me.BTN_OK.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(370952), ElleFen.IconSet.SplitMenu(370956), ElleFen.IconSet.SplitMenu(370960))
        Me.BTN_OK.Cursor = ElleFen.MemoryHelper.SplitMenu()
        Me.BTN_OK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(370964), ElleFen.IconSet.SplitMenu(370968), ElleFen.IconSet.SplitMenu(370972))
        Me.BTN_OK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(370976), ElleFen.IconSet.SplitMenu(370980), ElleFen.IconSet.SplitMenu(370984))
        Me.BTN_OK.FlatStyle = ElleFen.IconSet.SplitMenu(370988)
        Me.BTN_OK.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(370992))
        Me.BTN_OK.ForeColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(370996), ElleFen.IconSet.SplitMenu(371000), ElleFen.IconSet.SplitMenu(371004))
        Me.BTN_OK.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(420324)), System.Drawing.Image)
        Me.BTN_OK.ImageAlign = ElleFen.IconSet.SplitMenu(371008)
        Me.BTN_OK.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(371012), ElleFen.IconSet.SplitMenu(371016))
        Me.BTN_OK.Name = ElleFen.NodeService.SplitMenu(420349)
        Me.BTN_OK.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(371020), ElleFen.IconSet.SplitMenu(371024))
        Me.BTN_OK.TabIndex = ElleFen.IconSet.SplitMenu(371028)
        Me.BTN_OK.Text = ElleFen.NodeService.SplitMenu(341631)
        Me.BTN_OK.TextAlign = ElleFen.IconSet.SplitMenu(371032)
        Me.BTN_OK.UseVisualStyleBackColor = ElleFen.IconSet.SplitMenu(371036)
        '
        'KILIT_AC
        '
        Me.AcceptButton = Me.BTN_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(ElleFen.IconSet.ebf(371040), ElleFen.IconSet.ebf(371044))
        Me.AutoScaleMode = ElleFen.IconSet.SplitMenu(371048)
        Me.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(371052), ElleFen.IconSet.SplitMenu(371056), ElleFen.IconSet.SplitMenu(371060))
        Me.ClientSize = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(371064), ElleFen.IconSet.SplitMenu(371068))
        Me.Controls.Add(Me.BTN_OK)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = ElleFen.IconSet.SplitMenu(371072)
        Me.KeyPreview = ElleFen.IconSet.SplitMenu(371076)
        Me.MaximizeBox = ElleFen.IconSet.SplitMenu(371080)
        Me.MinimizeBox = ElleFen.IconSet.SplitMenu(371084)
        Me.Name = ElleFen.NodeService.SplitMenu(550589)
        Me.ShowIcon = ElleFen.IconSet.SplitMenu(371088)
        Me.ShowInTaskbar = ElleFen.IconSet.SplitMenu(371092)
        Me.StartPosition = ElleFen.IconSet.SplitMenu(371096)
        Me.Text = ElleFen.NodeService.SplitMenu(550606)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(ElleFen.IconSet.SplitMenu(371100))
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(ElleFen.IconSet.SplitMenu(371104))
        Me.PerformLayout()
    End Sub
End Class
End Namespace
