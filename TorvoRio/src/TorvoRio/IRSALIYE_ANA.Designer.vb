Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IRSALIYE_ANA
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents SonAltıAydakiFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonÜçAydakiFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonBirAydakiFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents SonİkiHaftadakiFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonBirHaftadakiFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents BugünküFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListeleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonBirYıldakiFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TümFaturalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MenuButton_IptalSil As ToolStripMenuItem
    Friend WithEvents MenuButton_Goruntule As ToolStripMenuItem
    Friend WithEvents PerakendeSatışİadeFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToptanSatışİadeFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MalAlımİadeFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents AlınanHizmetFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VSeperator3 As ElleFen.ContextManager
    Friend WithEvents AlfabetikZAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlfabetikAZToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VerilenHizmetFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents EnDüşükMiktarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnYüksekMiktarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents EnAzSatılanlarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnÇokSatılanlarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuButton_Sirala As ToolStripMenuItem
    Friend WithEvents ÖnceYeniiKaydedilenlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents LBL_TOPLAMFATURA As Label
    Friend WithEvents Button_Goster As Button
    Friend WithEvents Button_Iptal_Sil As Button
    Friend WithEvents Button_FaturaEkle As Button
    Friend WithEvents BTN_SORGULA As Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents Button_DetayliAra As Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents BTN_YAZDIR As Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As Button
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents C_FATURATOPLAMI As DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As DataGridViewTextBoxColumn
    Friend WithEvents C_TURU As DataGridViewTextBoxColumn
    Friend WithEvents C_NUMARASI As DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As DataGridViewTextBoxColumn
    Friend WithEvents C_FATURA_ID As DataGridViewTextBoxColumn
    Friend WithEvents C_DURUMU As DataGridViewTextBoxColumn
    Friend WithEvents Button_TahsilatOdeme As Button
    Friend WithEvents DGV_FATURA As DataGridView
    Friend WithEvents PerakendeSatışFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToptanToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MalAlımFaturasıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuButton_FaturaEkle As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MenuButton_Yazdir As ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_Yenile As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents Button1 As Button
    Friend WithEvents MenuButton_MalAlisIrsaliyesi As ToolStripMenuItem
    Friend WithEvents MenuButton_ToptanSatisIrsaliyesi As ToolStripMenuItem
    Friend WithEvents MenuButton_PerakendeSatisIrsaliyesi As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents MenuButton_MalAlisIadeIrsaliyesi As ToolStripMenuItem
    Friend WithEvents MenuButton_ToptanSatisIadeIrsaliyesi As ToolStripMenuItem
    Friend WithEvents MenuButton_PerakendeSatisIadeIrsaliyesi As ToolStripMenuItem
End Class
End Namespace
