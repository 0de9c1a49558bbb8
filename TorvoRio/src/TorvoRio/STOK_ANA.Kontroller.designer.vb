Namespace TorvoRio
Partial Class STOK_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents BTN_RAPOR As System.Windows.Forms.Button
    Friend WithEvents Button_IslemYap As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_StokAlis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_StokSatis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_SayimFazlasi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_SayimEksigi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TEXT1 As TorvoRio.DC_TEXT
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BARKODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GRUP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BIRIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KDV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ADET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GIREN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CIKAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ALISFIYATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_SATISFIYATI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuButton_ListeDizayn As System.Windows.Forms.ToolStripMenuItem

End Class
End Namespace
