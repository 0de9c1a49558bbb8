Namespace TorvoRio
Partial Class FATURA_HAREKET
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents Label_Cari As Label
    Friend WithEvents Label_FaturaNo As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Combo_Kasa1 As DC_COMBO
    Friend WithEvents DT_TARIH As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_SAAT As DateTimePicker
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents DT_VADE As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Text_Numarasi As DC_TEXT
    Friend WithEvents Label8 As Label
    Friend WithEvents Text_KesideYeri As DC_TEXT
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage_YapilanIslemler As TabPage
    Friend WithEvents TabPage_Islem As TabPage
    Friend WithEvents DGV_ISLEMLER As DataGridView
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Button_Kaydet As Button
    Friend WithEvents Button_CekDuzenle As Button
    Friend WithEvents Label_IslemKartBakiye As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As DataGridViewTextBoxColumn
    Friend WithEvents C_TURU As DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM As DataGridViewTextBoxColumn
    Friend WithEvents C_TUTAR As DataGridViewTextBoxColumn
    Friend WithEvents Label_KalanTutar As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label_FaturaTutari As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Button_KayitAc As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As ToolTip
End Class
End Namespace
