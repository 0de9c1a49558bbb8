Namespace TorvoRio
Partial Class STOK_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents DGV_STOK As System.Windows.Forms.DataGridView
    Friend WithEvents LBL_TOPLAMADET As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMSTOK As System.Windows.Forms.Label
    Friend WithEvents LBL_LISTEADET As System.Windows.Forms.Label
    Friend WithEvents LBL_LISTESTOK As System.Windows.Forms.Label
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents BTN_BARKOD As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_StokEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goruntule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Sil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Rapor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Tanimlar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_TopluFiyatGuncelle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_BarkodYazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnÇokSatılanlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnAzSatılanlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnYüksekMiktarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnDüşükMiktarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
