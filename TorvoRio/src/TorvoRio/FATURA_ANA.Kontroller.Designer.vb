Namespace TorvoRio
Partial Class FATURA_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuButton_Banka_Tahsilat_Odeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_Cek_Tahsilat_Odeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_Senet_Tahsilat_Odeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents FaturaTürüAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaturaTürüAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CARİAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CariAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FaturaDurumuAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaturaDurumuAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekFaturaTutarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükFaturaTutarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C_FATURA_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_NUMARASI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_FATURATOPLAMI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_DURUMU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListeDizaynToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
