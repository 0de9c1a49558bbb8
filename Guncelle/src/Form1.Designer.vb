<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_ISLEMBILGI = New System.Windows.Forms.Label()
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
        Me.PANEL_TANIMLAR_BAR.Size = New System.Drawing.Size(450, 32)
        Me.PANEL_TANIMLAR_BAR.TabIndex = 0
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.LABEL_FORMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LABEL_FORMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LABEL_FORMBILGI.ForeColor = System.Drawing.Color.White
        Me.LABEL_FORMBILGI.Location = New System.Drawing.Point(0, 0)
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        Me.LABEL_FORMBILGI.Size = New System.Drawing.Size(450, 32)
        Me.LABEL_FORMBILGI.TabIndex = 0
        Me.LABEL_FORMBILGI.Text = ""
        Me.LABEL_FORMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 112)
        Me.ProgressBar1.MarqueeAnimationSpeed = 30
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(450, 18)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 1
        '
        'Label_ISLEMBILGI
        '
        Me.Label_ISLEMBILGI.BackColor = System.Drawing.Color.Transparent
        Me.Label_ISLEMBILGI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_ISLEMBILGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label_ISLEMBILGI.ForeColor = System.Drawing.Color.FromArgb(41, 57, 85)
        Me.Label_ISLEMBILGI.Location = New System.Drawing.Point(0, 32)
        Me.Label_ISLEMBILGI.Name = "Label_ISLEMBILGI"
        Me.Label_ISLEMBILGI.Size = New System.Drawing.Size(450, 80)
        Me.Label_ISLEMBILGI.TabIndex = 2
        Me.Label_ISLEMBILGI.Text = ""
        Me.Label_ISLEMBILGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 130)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_ISLEMBILGI)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_ISLEMBILGI As System.Windows.Forms.Label
End Class
