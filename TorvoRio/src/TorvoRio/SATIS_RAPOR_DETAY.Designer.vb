Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SATIS_RAPOR_DETAY
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents DGV_FATURA As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_SatisTuru As System.Windows.Forms.Label
    Friend WithEvents Label_KKartiTutar As System.Windows.Forms.Label
    Friend WithEvents Label_VeresiyeTutar As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_NakitTutar As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_Cari As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_FaturaNo As System.Windows.Forms.Label
    Friend WithEvents Label_IrsaliyeNo As System.Windows.Forms.Label
    Friend WithEvents C_STOKID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_STOKADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_MIKTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BIRIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BIRIMFIYAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_INDIRIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KDV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TUTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_GenelToplamTutar As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamTutar As System.Windows.Forms.Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label_KdvTutari As Label
    Friend WithEvents Label_IskontoTutari As Label
    Friend WithEvents Label_AraTutar As Label
End Class
End Namespace
