Namespace TorvoRio
Partial Class RAPOR_STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_KaydiAc As Button
    Friend WithEvents Button_Temizle As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents Combo_AltGrup As DC_COMBO
    Friend WithEvents Label12 As Label
    Friend WithEvents Combo_AraGrup As DC_COMBO
    Friend WithEvents Check_TarihEkle As CheckBox
    Friend WithEvents Btn_Dizayn As Button
    Friend WithEvents BTN_SIL As Button
End Class
End Namespace
