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
End Class
End Namespace
