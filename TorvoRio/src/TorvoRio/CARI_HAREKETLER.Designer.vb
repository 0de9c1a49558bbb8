Namespace TorvoRio
Partial Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents DGV_CARI As System.Windows.Forms.DataGridView
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents BTN_SORGULA As System.Windows.Forms.Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents BTN_YAZDIR As System.Windows.Forms.Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BTN_EKLE As System.Windows.Forms.Button
    Friend WithEvents BTN_GOSTER As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LBL_CARIBAKIYE As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LBL_GIRIS As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LBL_CIKIS As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMKAYIT As System.Windows.Forms.Label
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
    Friend WithEvents ListeleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BugünküHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonİkiHaftadakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonÜçAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonAltıAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirYıldakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TümHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Sirala As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnEskiKaydedilenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents İşlemTürüAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
