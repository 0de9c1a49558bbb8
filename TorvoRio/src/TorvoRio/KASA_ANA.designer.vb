Namespace TorvoRio
Partial Class KASA_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents BTN_KASALAR As System.Windows.Forms.Button
    Friend WithEvents MenuButton_Kasa_Kartlari As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Kasa_Sec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DGV_KASA As System.Windows.Forms.DataGridView
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents LBL_KASATOPLAMI As System.Windows.Forms.Label
    Friend WithEvents LBL_GIRENTUTAR As System.Windows.Forms.Label
    Friend WithEvents LBL_CIKANTUTAR As System.Windows.Forms.Label
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents Button_ParaSayma As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_FaturaEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goruntule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_IptalSil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListeleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BugünküHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonİkiHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonÜçAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonAltıAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirYıldakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TümHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_GelirEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_GiderEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_CariTahsilat As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
