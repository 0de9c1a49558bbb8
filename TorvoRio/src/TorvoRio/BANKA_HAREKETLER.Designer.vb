Namespace TorvoRio
Partial Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents LBL_CIKIS As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents LBL_GIRIS As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LBL_TOPLAMCEKILEN As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LBL_TOPLAMYATIRILAN As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LBL_BANKABAKIYE As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents BTN_SORGULA As Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As Button
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents BTN_YAZDIR As Button
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents BTN_MENU As Button
    Friend WithEvents DGV_BANKA As DataGridView
    Friend WithEvents LBL_TOPLAMKAYIT As Label
    Friend WithEvents BTN_EKLE As Button
    Friend WithEvents BTN_GOSTER As Button
    Friend WithEvents BTN_SIL As Button
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As ToolStripMenuItem
    Friend WithEvents MenuButton_HizliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MenuButton_FaturaEkle As ToolStripMenuItem
    Friend WithEvents MenuButton_Goruntule As ToolStripMenuItem
    Friend WithEvents MenuButton_IptalSil As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ListeleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BugünküHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents SonBirHaftadakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonİkiHaftadakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents SonBirAydakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonÜçAydakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonAltıAydakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents SonBirYıldakiHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents TümHareketlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents MenuButton_Sirala As ToolStripMenuItem
End Class
End Namespace
