Namespace TorvoRio
Partial Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents MenuButton_BorcEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_AlacakEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_NakitTahsilat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_NakitOdeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_BankayaGelen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_BankadanGonderilen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_VirmanGiris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_VirmanCikis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARIKODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_UNVANI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMTURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ACIKLAMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Tutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KASAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BANKAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMBILGI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListeDizaynToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LBL_TOPLAMALACAK As System.Windows.Forms.Label
    Friend WithEvents LBL_TOPLAMBORC As System.Windows.Forms.Label
    Friend WithEvents SonBirAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
