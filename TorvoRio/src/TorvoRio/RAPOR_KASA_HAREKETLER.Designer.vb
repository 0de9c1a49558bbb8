Namespace TorvoRio
Partial Class RAPOR_KASA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_Yazdir As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text_IslemNo As TorvoRio.DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As TorvoRio.DC_COMBO
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Kasa As TorvoRio.DC_COMBO
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Combo_IslemTuru As TorvoRio.DC_COMBO
    Friend WithEvents Combo_Cari As TorvoRio.DC_COMBO
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_Banka As TorvoRio.DC_COMBO
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents DGV_KASA As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents LBL_TOPLAMCIKISTUTARI As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LBL_CIKISSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LBL_TOPLAMGIRISTUTARI As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LBL_GIRISSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents LBL_LISTELENENKAYITSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KASAKODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KASAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM_TURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ACIKLAMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As DataGridViewTextBoxColumn
    Friend WithEvents C_BANKAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GIREN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CIKAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_KaydiAc As System.Windows.Forms.Button
    Friend WithEvents Button_Temizle As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Dizayn As Button
    Friend WithEvents BTN_SIL As Button
End Class
End Namespace
