Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HAKKINDA
    Inherits System.Windows.Forms.Form

    'Windows Form Designer tarafından gerekli
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBL_KULLANICI As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBL_SOZLESME As System.Windows.Forms.Label
    Friend WithEvents LBL_BILGISAYAR As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LBL_FIRMANO As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LBL_FIRMAMESAJ As System.Windows.Forms.Label
    Friend WithEvents Button_Yenile As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The about window: the program, the vendor's web link, the user and computer, the licence
    ''' agreement label, the company contract panel and the panel that FORMLAR fills.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Text = "HAKKINDA"
        Me.ClientSize = New Size(480, 420)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Panel1 = New Panel With {.Dock = DockStyle.Fill} : Me.Panel3 = New Panel With {.Dock = DockStyle.Top, .Height = 64}
        Me.PictureBox1 = New PictureBox With {.Dock = DockStyle.Left, .Width = 64} : Me.PictureBox2 = New PictureBox With {.Dock = DockStyle.Right, .Width = 64}
        Me.Label1 = New Label With {.Text = Application.ProductName, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Me.Panel3.Controls.AddRange({Me.Label1, Me.PictureBox1, Me.PictureBox2})
        Me.Label2 = New Label With {.Text = "Sürüm", .AutoSize = True} : Me.Label4 = New Label With {.Text = Application.ProductVersion, .AutoSize = True}
        Me.Label3 = New Label With {.Text = "Web", .AutoSize = True} : Me.LinkLabel1 = New LinkLabel With {.Text = "www.vendor.example", .AutoSize = True}
        Me.Label5 = New Label With {.Text = "Kullanıcı", .AutoSize = True} : Me.LBL_KULLANICI = New Label With {.AutoSize = True}
        Me.Label7 = New Label With {.Text = "Bilgisayar", .AutoSize = True} : Me.LBL_BILGISAYAR = New Label With {.AutoSize = True}
        Me.Label6 = New Label With {.Text = "Sözleşme", .AutoSize = True} : Me.LBL_SOZLESME = New Label With {.Text = "Lisans Sözleşmesi", .AutoSize = True}
        Tablo(Me.Panel1, Me.Label2, Me.Label4, Me.Label3, Me.LinkLabel1, Me.Label5, Me.LBL_KULLANICI, Me.Label7, Me.LBL_BILGISAYAR, Me.Label6, Me.LBL_SOZLESME)
        Me.Panel2 = New Panel With {.Dock = DockStyle.Bottom, .Height = 90}
        Me.Label8 = New Label With {.Text = "Firma", .AutoSize = True} : Me.LBL_FIRMANO = New Label With {.AutoSize = True}
        Me.Label9 = New Label With {.Text = "Mesaj", .AutoSize = True} : Me.LBL_FIRMAMESAJ = New Label With {.AutoSize = True}
        Me.Button_Yenile = New Button With {.Text = "Yenile"} : Me.Button1 = New Button With {.Text = "Ekle"}
        Tablo(Me.Panel2, Me.Label8, Me.LBL_FIRMANO, Me.Label9, Me.LBL_FIRMAMESAJ, Me.Button_Yenile, Me.Button1)
        Me.Panel4 = New Panel With {.Dock = DockStyle.Bottom, .Height = 80}
        Me.Controls.AddRange({Me.Panel1, Me.Panel2, Me.Panel4, Me.Panel3})
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
