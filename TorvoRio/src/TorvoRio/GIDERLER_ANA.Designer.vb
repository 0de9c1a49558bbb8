Namespace TorvoRio
Partial Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents DGV_GIDER As DataGridView
    Friend WithEvents BTN_EKLE As Button
    Friend WithEvents BTN_GOSTER As Button
    Friend WithEvents BTN_SIL As Button
    Friend WithEvents BTN_SORGULA As Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents BTN_YAZDIR As Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MenuButton_Goruntule As ToolStripMenuItem
    Friend WithEvents MenuButton_Sil As ToolStripMenuItem
    Friend WithEvents MenuButton_Tanimlar As ToolStripMenuItem
    Friend WithEvents MenuButton_Sirala As ToolStripMenuItem
    Friend WithEvents EnYuksekTutarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnDusukTutarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖnceYeniKaydedilenlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents AlfabetikAZToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlfabetikZAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BTN_TANIMLAR As Button
    Friend WithEvents ÖdemeYapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents MenuButton_Kasa_Tahsilat_Odeme As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents MenuButton_Banka_Tahsilat_Odeme As ToolStripMenuItem
    Friend WithEvents LBL_HAREKETSAYISI As Label
    Friend WithEvents LBL_HAREKET_TUTARI As Label
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ListeleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BuGunkuHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents SonBirHaftakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonİkiHaftakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents SonBirAykiHareketlerToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Objects that InitializeComponent creates and stores but never configures, adds or reads.
    ''' </summary>
    Friend Component1, Component2, Component3, Component4, Component5, Component6, Component7, Component8 As System.ComponentModel.Component
    Friend Component9, Component10, Component11, Component12, Component13, Component14, Component15 As System.ComponentModel.Component
    Friend DirectoryEditor1, DirectoryEditor2, DirectoryEditor3 As ElleFen.DirectoryEditor
End Class
End Namespace
