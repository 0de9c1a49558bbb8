Namespace TorvoRio
Partial Class FATURA_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents DGV_FATURA As System.Windows.Forms.DataGridView
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label 
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents Button_FaturaEkle As System.Windows.Forms.Button
    Friend WithEvents Button_TahsilatOdeme As System.Windows.Forms.Button
    Friend WithEvents Button_Goster As System.Windows.Forms.Button
    Friend WithEvents Button_Iptal_Sil As System.Windows.Forms.Button
    Friend WithEvents LBL_TOPLAMFATURA As System.Windows.Forms.Label 
    Friend WithEvents MenuButton_MalAlimFaturasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_ToptanSatisFaturasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_PerakendeSatisFaturasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_MalAlimIadeFaturasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_ToptanSatisIadeFaturasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_PerakendeSatisIadeFaturasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator 
    Friend WithEvents MenuButton_FaturaEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goruntule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_IptalSil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator 
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BugünküFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirHaftadakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonİkiHaftadakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirAydakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonÜçAydakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonAltıAydakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirYıldakiFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TümFaturalarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip 
    Friend WithEvents MenuButton_Kasa_Tahsilat_Odeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator 
End Class
End Namespace
