Namespace TorvoRio
Partial Class IRSALIYE_EKLE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Text_FaturaNo As DC_TEXT
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_KodUret As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents COMBO_CARI As DC_COMBO
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_SAAT As System.Windows.Forms.DateTimePicker
    Friend WithEvents DT_TARIH As System.Windows.Forms.DateTimePicker
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents Button_sorgula As System.Windows.Forms.Button
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents Button_Ekle As System.Windows.Forms.Button
    Friend WithEvents Button_Kaldir As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_KartiAc As System.Windows.Forms.Button
    Friend WithEvents DGV_FATURA As System.Windows.Forms.DataGridView
    Friend WithEvents C_STOKID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_STOKADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_MIKTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BIRIM As FastReport.DevComponents.DotNetBar.Controls.DataGridViewComboBoxExColumn
    Friend WithEvents C_BIRIMFIYAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_INDIRIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KDV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TUTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamTutar As System.Windows.Forms.Label
    Friend WithEvents Label_GenelToplamTutar As System.Windows.Forms.Label
    Friend WithEvents Label_KdvTutari As System.Windows.Forms.Label
    Friend WithEvents Label_AraTutar As System.Windows.Forms.Label
    Friend WithEvents Label_IskontoTutari As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents VSeperator3 As ElleFen.ContextManager
    Friend WithEvents Text_Indirim As System.Windows.Forms.TextBox
    Friend WithEvents Combo_Kdv As DC_COMBO
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Combo_Indirim As DC_COMBO
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Check_Temizle As System.Windows.Forms.CheckBox
    Friend WithEvents Checkbox_IslemYap As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Yazdir As System.Windows.Forms.CheckBox
    Friend WithEvents Option_2SatisFiyati As System.Windows.Forms.RadioButton
    Friend WithEvents Option_1SatisFiyati As System.Windows.Forms.RadioButton
    Friend WithEvents VSeperator1 As ElleFen.ContextManager
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
End Class
End Namespace
