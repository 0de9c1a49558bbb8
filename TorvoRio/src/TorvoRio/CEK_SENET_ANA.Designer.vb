Imports ElleFen

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents BTN_SORGULA As Button
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents BTN_YAZDIR As Button
    Friend WithEvents VSeperator1 As ContextManager
    Friend WithEvents VSeperator2 As ContextManager
    Friend WithEvents BTN_MENU As Button
    Friend WithEvents DGV_CEKSENET As DataGridView
    Friend WithEvents Button_Goster As Button
    Friend WithEvents Button_Sil As Button
    Friend WithEvents Button_Ekle As Button
    Friend WithEvents Button_IslemYap As Button
    Friend WithEvents MenuButton_AlinanCek As ToolStripMenuItem
    Friend WithEvents MenuButton_VerilenCek As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents MenuButton_AlinanSenet As ToolStripMenuItem
    Friend WithEvents MenuButton_VerilenSenet As ToolStripMenuItem
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents LBL_VERILENCEK As Label
    Friend WithEvents LBL_ALINANCEK As Label
    Friend WithEvents LBL_TOPLAMKAYIT As Label
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents MenuButton_Yenile As ToolStripMenuItem
    Friend WithEvents MenuButton_DetayliAra As ToolStripMenuItem
    Friend WithEvents MenuButton_Yazdir As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MenuButton_FaturaEkle As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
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
    Friend WithEvents MenuButton_Sirala_EnYuksekTutar As ToolStripMenuItem
    Friend WithEvents MenuButton_Sirala_EnDusukTutar As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents MenuButton_Sirala_EskiKaydedilen As ToolStripMenuItem
    Friend WithEvents MenuButton_Sirala_YeniKaydedilen As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents MenuButton_Sirala_Cekler As ToolStripMenuItem
    Friend WithEvents MenuButton_Sirala_Senetler As ToolStripMenuItem
    Friend WithEvents MenuButton_KasadanIslemYap As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MenuButton_BankadanIslemYap As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents MenuButton_CaridenIslemYap As ToolStripMenuItem
    Friend WithEvents MenuButton_Ekle_AlinanCek As ToolStripMenuItem
    Friend WithEvents MenuButton_Ekle_VerilenCek As ToolStripMenuItem
    Friend WithEvents MenuButton_Ekle_AlinanSenet As ToolStripMenuItem
    Friend WithEvents MenuButton_Ekle_VerilenSenet As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents MenuButton_Sirala_VadeTarihi As ToolStripMenuItem
    Friend WithEvents Button_DetayliAra As Button
    Friend WithEvents VSeperator4 As ContextManager
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents İadeEtAlToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As DataGridViewTextBoxColumn
    Friend WithEvents C_VADE As DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM_TURU As DataGridViewTextBoxColumn
    Friend WithEvents C_NO As DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As DataGridViewTextBoxColumn
    Friend WithEvents C_GUN As DataGridViewTextBoxColumn
    Friend WithEvents C_TUTAR As DataGridViewTextBoxColumn
    Friend WithEvents C_DURUM As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ListeDizaynToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LBL_VERILENSENET As Label
    Friend WithEvents LBL_ALINANSENET As Label
End Class
End Namespace
