Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CEK_SENET_IADE
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label_Tutar As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DT_TARIH As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_SAAT As DateTimePicker
    Friend WithEvents Button_Kaydet As Button
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Label_Cari As Label
    Friend WithEvents Label_CekNumarasi As Label
    Friend WithEvents Label_VadeTarihi As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label_CiroCari As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel_Ciro As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button_KayitAc As System.Windows.Forms.Button
End Class
End Namespace
