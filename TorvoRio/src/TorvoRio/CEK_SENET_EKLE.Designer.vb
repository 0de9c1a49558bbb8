Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CEK_SENET_EKLE
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_SAAT As System.Windows.Forms.DateTimePicker
    Friend WithEvents DT_TARIH As System.Windows.Forms.DateTimePicker
    Friend WithEvents Text_Numarasi As DC_TEXT
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DT_VADE As System.Windows.Forms.DateTimePicker
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents COMBO_CARI As DC_COMBO
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Check_Temizle As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text_KesideYeri As DC_TEXT
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_BankaBilgi As System.Windows.Forms.TabPage
    Friend WithEvents TabPageBorclu As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Kefil As System.Windows.Forms.TabPage
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Text_BankaHesapNo As DC_TEXT
    Friend WithEvents Text_BankaSubesi As DC_TEXT
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Borclu_Yetkili As DC_TEXT
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button_BorcluCariSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Borclu_Cari As DC_COMBO
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_Borclu_Adres As DC_TEXT
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Text_Borclu_Telefon As DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_BankaIBANNo As DC_TEXT
    Friend WithEvents Text_Kefil_Adres As DC_TEXT
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Text_Kefil_Telefon As DC_TEXT
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Text_Kefil_Yetkili As DC_TEXT
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button_KefilCariSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Kefil_Cari As DC_COMBO
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Bilgileri As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_YapilanIslemler As System.Windows.Forms.TabPage
    Friend WithEvents DGV_ISLEMLER As System.Windows.Forms.DataGridView
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TUTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BTN_IADE As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
