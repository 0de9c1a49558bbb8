Namespace TorvoRio
Partial Class RAPOR_STOK_ENVANTER
    Inherits System.Windows.Forms.Form

    Friend WithEvents Combo_AltGrup As DC_COMBO
    Friend WithEvents Label33 As Label
    Friend WithEvents Combo_AraGrup As DC_COMBO
    Friend WithEvents Label12 As Label
    Friend WithEvents Combo_AltBirim As DC_COMBO
    Friend WithEvents Label34 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Btn_Dizayn As Button
    Friend WithEvents BTN_SIL As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents DC_COMBO1 As DC_COMBO
End Class
End Namespace
