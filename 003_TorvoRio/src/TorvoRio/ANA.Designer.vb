Namespace TorvoRio
Partial Class ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents TMR_YILSONU As Timer
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FİRMAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FİRMAİŞLEMLERİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KULLANICIİŞLEMLERİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İŞLEMLERToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents STOKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KASAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CARİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BANKAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÇEKSENETToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FATURAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GENELGİDERLERToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RAPORİSTATİSTİKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ARAÇLARToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AYARLARToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DÖVİZKURLARIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HESAPMAKİNESİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KİLİTLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YARDIMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HAKKINDAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GÜNCELLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LİSANSLAMAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÇIKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TMR_SAAT As Timer
    Friend WithEvents PANEL_YEDEKLE As Panel
    Friend WithEvents LBL_YEDEKBILGI As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TMR_YEDEK As Timer
    Friend WithEvents YILSONUDEVİRİŞLEMİToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TMR_GUNCELLEMEDENETLE As Timer
    Friend WithEvents UZAKTANDESTEKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BTN_AYARLAR As Button
    Friend WithEvents BTN_KILITLE As Button
    Friend WithEvents BTN_HESAPMAKINE As Button
    Friend WithEvents BTN_KULLANICILAR As Button
    Friend WithEvents BTN_AKTIFKULLANICI As Button
    Friend WithEvents BTN_FIRMA As Button
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents VSeperator3 As ElleFen.ContextManager
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents VSeperator5 As ElleFen.ContextManager
    Friend WithEvents VSeperator6 As ElleFen.ContextManager
    Friend WithEvents VSeperator7 As ElleFen.ContextManager
    Friend WithEvents VSeperator8 As ElleFen.ContextManager
    Friend WithEvents VSeperator12 As ElleFen.ContextManager
    Friend WithEvents VSeperator11 As ElleFen.ContextManager
    Friend WithEvents VSeperator9 As ElleFen.ContextManager
    Friend WithEvents Button_Giderler As Button
End Class
End Namespace
