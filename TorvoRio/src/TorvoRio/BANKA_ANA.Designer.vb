Namespace TorvoRio
Partial Class BANKA_ANA
    Inherits System.Windows.Forms.Form


    Friend WithEvents MenuButton_VirmanCikis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_CariGonderilenHavale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_CariGelenHavale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_KasaBankadanCekilen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_KasaBankayaYatirilan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_GenelGiderEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_GenelGelirEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_VirmanGiris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_IslemYap As System.Windows.Forms.Button
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents TEXT1 As TorvoRio.DC_TEXT
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents LBL_TOPLAMBANKA As System.Windows.Forms.Label
    Friend WithEvents BTN_RAPOR As System.Windows.Forms.Button
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents DGV_BANKA As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_BankaEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Goster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Sil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_IslemYap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Rapor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankaAdıAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankaAdıAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents HesapAdıAlfabetikAZToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HesapAdıAlfabetikZAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents HesapTürüAlfabetikAZToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
