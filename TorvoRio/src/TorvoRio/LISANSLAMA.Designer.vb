Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LISANSLAMA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TEXT_STANDART_LISANSNO As TextBox
    Friend WithEvents IMG_STANDART As PictureBox
    Friend WithEvents BTN_STANDART_OK As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TEXT_STANDART_GUNVENLIKNO As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TEXT_PRO_GUVENLIKNO As TextBox
    Friend WithEvents BTN_PRO_OK As Button
    Friend WithEvents IMG_PRO As PictureBox
    Friend WithEvents TEXT_PRO_LISANSNO As TextBox
    Friend WithEvents LBL_STANDART_LISANS_TARIH As Label
    Friend WithEvents LBL_PRO_LISANS_TARIH As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The licences: the standard one and the professional one, each with its security number, licence
    ''' number, date, the picture shown when it is held and the button that registers it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Text = "LİSANSLAMA"
        Me.ClientSize = New Size(520, 300)
        Me.KeyPreview = True
        Me.StartPosition = FormStartPosition.CenterParent
        Me.GroupBox7 = New GroupBox With {.Text = "Standart", .Dock = DockStyle.Top, .Height = 150}
        Me.Label1 = New Label With {.Text = "Güvenlik No", .AutoSize = True} : Me.TEXT_STANDART_GUNVENLIKNO = New TextBox
        Me.Label2 = New Label With {.Text = "Lisans No", .AutoSize = True} : Me.TEXT_STANDART_LISANSNO = New TextBox
        Me.LBL_STANDART_LISANS_TARIH = New Label With {.AutoSize = True} : Me.BTN_STANDART_OK = New Button With {.Text = "Tamam"}
        Me.IMG_STANDART = New PictureBox With {.Size = New Size(32, 32)}
        Tablo(Me.GroupBox7, Me.Label1, Me.TEXT_STANDART_GUNVENLIKNO, Me.Label2, Me.TEXT_STANDART_LISANSNO, Me.LBL_STANDART_LISANS_TARIH, Me.BTN_STANDART_OK, Nothing, Me.IMG_STANDART)
        Me.GroupBox1 = New GroupBox With {.Text = "Pro", .Dock = DockStyle.Fill}
        Me.Label3 = New Label With {.Text = "Güvenlik No", .AutoSize = True} : Me.TEXT_PRO_GUVENLIKNO = New TextBox
        Me.Label4 = New Label With {.Text = "Lisans No", .AutoSize = True} : Me.TEXT_PRO_LISANSNO = New TextBox
        Me.LBL_PRO_LISANS_TARIH = New Label With {.AutoSize = True} : Me.BTN_PRO_OK = New Button With {.Text = "Tamam"}
        Me.IMG_PRO = New PictureBox With {.Size = New Size(32, 32)}
        Tablo(Me.GroupBox1, Me.Label3, Me.TEXT_PRO_GUVENLIKNO, Me.Label4, Me.TEXT_PRO_LISANSNO, Me.LBL_PRO_LISANS_TARIH, Me.BTN_PRO_OK, Nothing, Me.IMG_PRO)
        Me.Controls.AddRange({Me.GroupBox1, Me.GroupBox7})
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
