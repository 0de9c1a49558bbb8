Namespace TorvoRio
Partial Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents ÖnceEnEskiKaydedilenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents İşlemTürüAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İşlemTürüAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AçıklamaAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AçıklamaAkfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekGirenTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükGirenTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekÇıkanTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükÇıkanTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuButton_GenelGelirEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_GenelGiderEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_KasaBankayaYatirilan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_KasaBankadanCekilen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_CariGelenHavale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_CariGonderilenHavale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_VirmanGiris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_VirmanCikis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Kodu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Adı As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMTURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ACIKLAMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KASA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Tutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListeDizaynToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
