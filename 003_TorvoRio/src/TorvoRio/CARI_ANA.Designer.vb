Namespace TorvoRio
Partial Class CARI_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents DGV_CARI As System.Windows.Forms.DataGridView
    Friend WithEvents LBL_TOPLAMALACAKLICARI As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMBORCLUCARI As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMCARI As System.Windows.Forms.Label
    Friend WithEvents BTN_RAPOR As System.Windows.Forms.Button
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents Button_IslemYap As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As DC_TEXT
    Private WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_BorcEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_AlacakEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_NakitTahsilat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_NakitOdeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_BankayaGelen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_BankadanGonderilen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_VirmanGiris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_VirmanCikis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_CariEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton__Sil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_IslemYap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Rapor As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
