Namespace TorvoRio
Partial Class CARI_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_Kaydet As Button
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_Cari2 As DC_COMBO
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo_Cari1 As DC_COMBO
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Check_Temizle As CheckBox
    Friend WithEvents CheckBox_Yazdir As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_SAAT As DateTimePicker
    Friend WithEvents DT_TARIH As DateTimePicker
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Button_CariSec As Button
    Friend WithEvents Button_BankaSec As Button
    Friend WithEvents Button_CariSec2 As Button
    Friend WithEvents Button_KasaSec As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
