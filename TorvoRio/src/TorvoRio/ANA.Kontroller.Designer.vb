Namespace TorvoRio
Partial Class ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_Cari As Button
    Friend WithEvents Button_Raporlar As Button
    Friend WithEvents Button_Kasa As Button
    Friend WithEvents Button_Irsaliye As Button
    Friend WithEvents Button_Fatura As Button
    Friend WithEvents Button_Stok As Button
    Friend WithEvents Button_Banka As Button
    Friend WithEvents Button_CekSenet As Button
    Friend WithEvents TMR_BILGIBACKCOLOR As Timer
    Friend WithEvents Panel_Bilgi As Panel
    Friend WithEvents Panel_Bilgi2 As Panel
    Friend WithEvents P_ANACEKSENETBILGI As Panel
    Friend WithEvents DGV_CEKSENETBILGI As DataGridView
    Friend WithEvents BUTTON_CEKSENETBILGI As Button
    Friend WithEvents LABEL_ANA_CEKSENETSAYISI As Label
    Friend WithEvents LABEL_ANA_CEKSENETBILGI As Label
    Friend WithEvents Panel_Bilgi1 As Panel
    Friend WithEvents P_ANA_FATURADURUMBILGI As Panel
    Friend WithEvents DGV_FATURADURUM As DataGridView
    Friend WithEvents BUTTON_FATURADURUMBILGI As Button
    Friend WithEvents LABEL_ANA_FATURADURUMSAYISI As Label
    Friend WithEvents LABEL_ANA_FATURADURUMBILGI As Label
    Friend WithEvents P_ANA_KRITIKSTOKBILGI As Panel
    Friend WithEvents DGV_KRITIKSTOK As DataGridView
    Friend WithEvents BUTTON_KRITIKSTOKBILGI As Button
    Friend WithEvents LABEL_ANA_KRITIKSTOKSAYISI As Label
    Friend WithEvents LABEL_ANA_KRITIKSTOKBILGI As Label
    Friend WithEvents P_ANA_YEDEKLEMEBILGI As Panel
    Friend WithEvents VSeperator13 As ElleFen.ContextManager
    Friend WithEvents LABEL_ANA_YEDEKLEMEBILGI As Label
    Friend WithEvents BUTTON_YEDEKLEMEBILGI_YEDEKLE As Button
    Friend WithEvents BUTTON_YEDEKLEMEBILGI As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents C_STOKADI As DataGridViewTextBoxColumn
    Private WithEvents ContextMenuStrip_FaturaDurum As ContextMenuStrip
    Friend WithEvents MenuButton_Kasa_Tahsilat_Odeme As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents MenuButton_Banka_Tahsilat_Odeme As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents MenuButton_Cek_Tahsilat_Odeme As ToolStripMenuItem
    Friend WithEvents MenuButton_Senet_Tahsilat_Odeme As ToolStripMenuItem
    Private WithEvents ContextMenuStrip_CekSenetBilgi As ContextMenuStrip
    Friend WithEvents MenuButton_KasadanIslemYap As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MenuButton_BankadanIslemYap As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MenuButton_CaridenIslemYap As ToolStripMenuItem
    Friend WithEvents Button_Islemler As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents VSeperator14 As ElleFen.ContextManager
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DataGridView2 As DataGridView
End Class
End Namespace
