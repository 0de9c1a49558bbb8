Namespace TorvoRio
Partial Class BANKA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Check_Temizle As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Yazdir As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_Banka1 As DC_COMBO
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_SAAT As System.Windows.Forms.DateTimePicker
    Friend WithEvents DT_TARIH As System.Windows.Forms.DateTimePicker
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents Combo_Banka2 As DC_COMBO
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents Button_BankaSec2 As System.Windows.Forms.Button
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text_EvrakNo As DC_TEXT
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
