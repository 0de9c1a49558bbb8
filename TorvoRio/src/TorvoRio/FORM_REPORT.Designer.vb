Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_REPORT
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_REPORT))
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.Button_Tasarim = New System.Windows.Forms.Button()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.BTN_YAZDIR = New System.Windows.Forms.Button()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.VSeperator2 = New ElleFen.ContextManager()
        Me.BTN_INDIR = New System.Windows.Forms.Button()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(256928), ElleFen.IconSet.SplitMenu(256932), ElleFen.IconSet.SplitMenu(256936))
        Me.PANEL_TANIMLAR_BAR.BackgroundImageLayout = CType(ElleFen.IconSet.SplitMenu(256940), System.Windows.Forms.ImageLayout)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.Button_Tasarim)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_YAZDIR)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator1)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.VSeperator2)
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.BTN_INDIR)
        Me.PANEL_TANIMLAR_BAR.Dock = CType(ElleFen.IconSet.SplitMenu(256944), System.Windows.Forms.DockStyle)
        Me.PANEL_TANIMLAR_BAR.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(256948), ElleFen.IconSet.SplitMenu(256952))
        Me.PANEL_TANIMLAR_BAR.Name = ElleFen.NodeService.SplitMenu(314388)
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(256956), ElleFen.IconSet.SplitMenu(256960))
        Me.PANEL_TANIMLAR_BAR.TabIndex = ElleFen.IconSet.SplitMenu(256964)
        '
        'Button_Tasarim
        '
        Me.Button_Tasarim.Anchor = CType(ElleFen.IconSet.SplitMenu(256968), System.Windows.Forms.AnchorStyles)
        Me.Button_Tasarim.BackgroundImageLayout = CType(ElleFen.IconSet.SplitMenu(256972), System.Windows.Forms.ImageLayout)
        Me.Button_Tasarim.Cursor = ElleFen.MemoryHelper.SplitMenu()
        Me.Button_Tasarim.FlatAppearance.BorderSize = ElleFen.IconSet.SplitMenu(256976)
        Me.Button_Tasarim.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(256980), ElleFen.IconSet.SplitMenu(256984), ElleFen.IconSet.SplitMenu(256988))
        Me.Button_Tasarim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(256992), ElleFen.IconSet.SplitMenu(256996), ElleFen.IconSet.SplitMenu(257000))
        Me.Button_Tasarim.FlatStyle = CType(ElleFen.IconSet.SplitMenu(257004), System.Windows.Forms.FlatStyle)
        Me.Button_Tasarim.Image = ElleFen.NetworkTypeProjectScope.SplitMenu()
        Me.Button_Tasarim.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257008), ElleFen.IconSet.SplitMenu(257012))
        Me.Button_Tasarim.Name = ElleFen.NodeService.SplitMenu(432197)
        Me.Button_Tasarim.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257016), ElleFen.IconSet.SplitMenu(257020))
        Me.Button_Tasarim.TabIndex = ElleFen.IconSet.SplitMenu(257024)
        Me.Button_Tasarim.TabStop = ElleFen.IconSet.SplitMenu(257028) <> 0
        Me.ToolTip1.SetToolTip(Me.Button_Tasarim, ElleFen.NodeService.SplitMenu(432216))
        Me.Button_Tasarim.UseVisualStyleBackColor = ElleFen.IconSet.SplitMenu(257032) <> 0
        Me.Button_Tasarim.Visible = ElleFen.IconSet.SplitMenu(257036) <> 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = ElleFen.DatabaseQueue.SplitMenu()
        Me.LABEL_FORMBILGI.Dock = CType(ElleFen.IconSet.SplitMenu(257040), System.Windows.Forms.DockStyle)
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.GetSingle(257044), CType(ElleFen.IconSet.SplitMenu(257048), System.Drawing.FontStyle), CType(ElleFen.IconSet.SplitMenu(257052), System.Drawing.GraphicsUnit), CType(ElleFen.IconSet.SplitMenu(257056), Byte))
        Me.LABEL_FORMBILGI.ForeColor = ElleFen.EditorTable.SplitMenu()
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257060), ElleFen.IconSet.SplitMenu(257064))
        Me.LABEL_FORMBILGI.Name = ElleFen.NodeService.SplitMenu(313656)
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257068), ElleFen.IconSet.SplitMenu(257072))
        Me.LABEL_FORMBILGI.TabIndex = ElleFen.IconSet.SplitMenu(257076)
        Me.LABEL_FORMBILGI.TextAlign = CType(ElleFen.IconSet.SplitMenu(257080), System.Drawing.ContentAlignment)
        '
        'BTN_YAZDIR
        '
        Me.BTN_YAZDIR.Anchor = CType(ElleFen.IconSet.SplitMenu(257084), System.Windows.Forms.AnchorStyles)
        Me.BTN_YAZDIR.BackgroundImageLayout = CType(ElleFen.IconSet.SplitMenu(257088), System.Windows.Forms.ImageLayout)
        Me.BTN_YAZDIR.Cursor = ElleFen.MemoryHelper.SplitMenu()
        Me.BTN_YAZDIR.FlatAppearance.BorderSize = ElleFen.IconSet.SplitMenu(257092)
        Me.BTN_YAZDIR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(257096), ElleFen.IconSet.SplitMenu(257100), ElleFen.IconSet.SplitMenu(257104))
        Me.BTN_YAZDIR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(257108), ElleFen.IconSet.SplitMenu(257112), ElleFen.IconSet.SplitMenu(257116))
        Me.BTN_YAZDIR.FlatStyle = CType(ElleFen.IconSet.SplitMenu(257120), System.Windows.Forms.FlatStyle)
        Me.BTN_YAZDIR.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(318597)), System.Drawing.Image)
        Me.BTN_YAZDIR.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257124), ElleFen.IconSet.SplitMenu(257128))
        Me.BTN_YAZDIR.Name = ElleFen.NodeService.SplitMenu(318630)
        Me.BTN_YAZDIR.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257132), ElleFen.IconSet.SplitMenu(257136))
        Me.BTN_YAZDIR.TabIndex = ElleFen.IconSet.SplitMenu(257140)
        Me.BTN_YAZDIR.TabStop = ElleFen.IconSet.SplitMenu(257144) <> 0
        Me.ToolTip1.SetToolTip(Me.BTN_YAZDIR, ElleFen.NodeService.SplitMenu(432259))
        Me.BTN_YAZDIR.UseVisualStyleBackColor = ElleFen.IconSet.SplitMenu(257148) <> 0
        '
        'VSeperator1
        '
        Me.VSeperator1.Anchor = CType(ElleFen.IconSet.SplitMenu(257152), System.Windows.Forms.AnchorStyles)
        Me.VSeperator1.BackColor = ElleFen.DatabaseQueue.SplitMenu()
        Me.VSeperator1.Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(257156))
        Me.VSeperator1.Caption = ""
        Me.VSeperator1.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.GetSingle(257160))
        Me.VSeperator1.Image = ElleFen.DiskInvokerPartitionSettings.nextVersion
        Me.VSeperator1.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257164), ElleFen.IconSet.SplitMenu(257168))
        Me.VSeperator1.Name = ElleFen.NodeService.SplitMenu(318574)
        Me.VSeperator1.Opaque = ElleFen.IconSet.SplitMenu(257172) <> 0
        Me.VSeperator1.Orientation = CType(ElleFen.IconSet.SplitMenu(257176), System.Windows.Forms.Orientation)
        Me.VSeperator1.SeparatorColor = ElleFen.EditorTable.SplitMenu()
        Me.VSeperator1.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257180), ElleFen.IconSet.SplitMenu(257184))
        Me.VSeperator1.TabIndex = ElleFen.IconSet.SplitMenu(257188)
        Me.VSeperator1.Text = ElleFen.NodeService.SplitMenu(318574)
        Me.VSeperator1.Transparent = ElleFen.IconSet.SplitMenu(257192) <> 0
        '
        'VSeperator2
        '
        Me.VSeperator2.Anchor = CType(ElleFen.IconSet.SplitMenu(257196), System.Windows.Forms.AnchorStyles)
        Me.VSeperator2.BackColor = ElleFen.DatabaseQueue.SplitMenu()
        Me.VSeperator2.Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(257200))
        Me.VSeperator2.Caption = ""
        Me.VSeperator2.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.GetSingle(257204))
        Me.VSeperator2.Image = ElleFen.DiskInvokerPartitionSettings.nextVersion
        Me.VSeperator2.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257208), ElleFen.IconSet.SplitMenu(257212))
        Me.VSeperator2.Name = ElleFen.NodeService.SplitMenu(318764)
        Me.VSeperator2.Opaque = ElleFen.IconSet.SplitMenu(257216) <> 0
        Me.VSeperator2.Orientation = CType(ElleFen.IconSet.SplitMenu(257220), System.Windows.Forms.Orientation)
        Me.VSeperator2.SeparatorColor = ElleFen.EditorTable.SplitMenu()
        Me.VSeperator2.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257224), ElleFen.IconSet.SplitMenu(257228))
        Me.VSeperator2.TabIndex = ElleFen.IconSet.SplitMenu(257232)
        Me.VSeperator2.Text = ElleFen.NodeService.SplitMenu(318764)
        Me.VSeperator2.Transparent = ElleFen.IconSet.SplitMenu(257236) <> 0
        '
        'BTN_INDIR
        '
        Me.BTN_INDIR.Anchor = CType(ElleFen.IconSet.SplitMenu(257240), System.Windows.Forms.AnchorStyles)
        Me.BTN_INDIR.BackgroundImageLayout = CType(ElleFen.IconSet.SplitMenu(257244), System.Windows.Forms.ImageLayout)
        Me.BTN_INDIR.Cursor = ElleFen.MemoryHelper.SplitMenu()
        Me.BTN_INDIR.FlatAppearance.BorderSize = ElleFen.IconSet.SplitMenu(257248)
        Me.BTN_INDIR.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(257252), ElleFen.IconSet.SplitMenu(257256), ElleFen.IconSet.SplitMenu(257260))
        Me.BTN_INDIR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(257264), ElleFen.IconSet.SplitMenu(257268), ElleFen.IconSet.SplitMenu(257272))
        Me.BTN_INDIR.FlatStyle = CType(ElleFen.IconSet.SplitMenu(257276), System.Windows.Forms.FlatStyle)
        Me.BTN_INDIR.Image = CType(resources.GetObject(ElleFen.NodeService.SplitMenu(432286)), System.Drawing.Image)
        Me.BTN_INDIR.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257280), ElleFen.IconSet.SplitMenu(257284))
        Me.BTN_INDIR.Name = ElleFen.NodeService.SplitMenu(432327)
        Me.BTN_INDIR.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257288), ElleFen.IconSet.SplitMenu(257292))
        Me.BTN_INDIR.TabIndex = ElleFen.IconSet.SplitMenu(257296)
        Me.BTN_INDIR.TabStop = ElleFen.IconSet.SplitMenu(257300) <> 0
        Me.ToolTip1.SetToolTip(Me.BTN_INDIR, ElleFen.NodeService.SplitMenu(432356))
        Me.BTN_INDIR.UseVisualStyleBackColor = ElleFen.IconSet.SplitMenu(257304) <> 0
        '
        'PreviewControl1
        '
        Me.PreviewControl1.BackColor = ElleFen.ToolboxFactoryToolboxLayout.SplitMenu()
        Me.PreviewControl1.Buttons = CType(ElleFen.IconSet.SplitMenu(257308), FastReport.PreviewButtons)
        Me.PreviewControl1.Dock = CType(ElleFen.IconSet.SplitMenu(257312), System.Windows.Forms.DockStyle)
        Me.PreviewControl1.Font = New System.Drawing.Font(ElleFen.NodeService.SplitMenu(432385), ElleFen.IconSet.GetSingle(257316))
        Me.PreviewControl1.Location = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257320), ElleFen.IconSet.SplitMenu(257324))
        Me.PreviewControl1.Name = ElleFen.NodeService.SplitMenu(432398)
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(ElleFen.IconSet.SplitMenu(257328), ElleFen.IconSet.SplitMenu(257332))
        Me.PreviewControl1.Size = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257336), ElleFen.IconSet.SplitMenu(257340))
        Me.PreviewControl1.TabIndex = ElleFen.IconSet.SplitMenu(257344)
        Me.PreviewControl1.UIStyle = CType(ElleFen.IconSet.SplitMenu(257348), FastReport.Utils.UIStyle)
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = ElleFen.IconSet.SplitMenu(257352)
        Me.ToolTip1.InitialDelay = ElleFen.IconSet.SplitMenu(257356)
        Me.ToolTip1.ReshowDelay = ElleFen.IconSet.SplitMenu(257360)
        Me.ToolTip1.ToolTipIcon = CType(ElleFen.IconSet.SplitMenu(257364), System.Windows.Forms.ToolTipIcon)
        Me.ToolTip1.ToolTipTitle = ElleFen.NodeService.SplitMenu(432429)
        '
        'FORM_REPORT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(ElleFen.IconSet.GetSingle(257368), ElleFen.IconSet.GetSingle(257372))
        Me.AutoScaleMode = CType(ElleFen.IconSet.SplitMenu(257376), System.Windows.Forms.AutoScaleMode)
        Me.BackColor = System.Drawing.Color.FromArgb(ElleFen.IconSet.SplitMenu(257380), ElleFen.IconSet.SplitMenu(257384), ElleFen.IconSet.SplitMenu(257388))
        Me.ClientSize = New System.Drawing.Size(ElleFen.IconSet.SplitMenu(257392), ElleFen.IconSet.SplitMenu(257396))
        Me.Controls.Add(Me.PreviewControl1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.DoubleBuffered = ElleFen.IconSet.SplitMenu(257400) <> 0
        Me.Name = ElleFen.NodeService.SplitMenu(432440)
        Me.ShowIcon = ElleFen.IconSet.SplitMenu(257404) <> 0
        Me.ShowInTaskbar = ElleFen.IconSet.SplitMenu(257408) <> 0
        Me.StartPosition = CType(ElleFen.IconSet.SplitMenu(257412), System.Windows.Forms.FormStartPosition)
        Me.Text = ElleFen.NodeService.SplitMenu(432463)
        Me.WindowState = CType(ElleFen.IconSet.SplitMenu(257416), System.Windows.Forms.FormWindowState)
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(ElleFen.IconSet.SplitMenu(257420) <> 0)
        Me.ResumeLayout(ElleFen.IconSet.SplitMenu(257424) <> 0)

    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents Button_Tasarim As System.Windows.Forms.Button
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_INDIR As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
