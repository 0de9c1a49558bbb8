Namespace TorvoRio
Partial Class STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents AçıklamaAkfabetikZAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekAlisTutarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükAlisTutarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekSatisTutarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükSatisTutarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LBL_SATIS_KDV As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents LBL_ALIS_KDV As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents LBL_SATIS_ISKONTO As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents LBL_ALIS_ISKONTO As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column17 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents BTN_GOSTER As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BTN_EKLE As Button
    Friend WithEvents BTN_SIL As Button
    Private WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents MenuButton_StokAlis As ToolStripMenuItem
    Friend WithEvents MenuButton_StokSatis As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MenuButton_SayimFazlasi As ToolStripMenuItem
    Friend WithEvents MenuButton_SayimEksigi As ToolStripMenuItem
    Friend WithEvents ListeDizaynToolStripMenuItem As ToolStripMenuItem
End Class
End Namespace
