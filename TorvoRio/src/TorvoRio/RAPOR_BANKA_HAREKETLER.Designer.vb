Namespace TorvoRio
Partial Class RAPOR_BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents DGV_BANKA As System.Windows.Forms.DataGridView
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
    Friend WithEvents Button_Yazdir As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text_IslemNo As TorvoRio.DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As TorvoRio.DC_COMBO
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_IslemTuru As TorvoRio.DC_COMBO
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Kasa As TorvoRio.DC_COMBO
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LBL_TOPLAMCIKAN As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LBL_TOPLAMGIREN As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LBL_LISTELENENKAYIT As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button_KaydiAc As System.Windows.Forms.Button
    Friend WithEvents Button_Temizle As System.Windows.Forms.Button
    Friend WithEvents LBL_GIRISSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LBL_CIKISSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Dizayn As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button

End Class
End Namespace
