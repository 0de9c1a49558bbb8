Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FATURA_ISLEM_EKLE
    Inherits System.Windows.Forms.Form

    'Windows Form Designer için gerekli
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Combo_Hesap As DC_COMBO
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button_CekDuzenle As Button
    Friend WithEvents Text_KesideYeri As DC_TEXT
    Friend WithEvents Label9 As Label
    Friend WithEvents Text_Numarasi As DC_TEXT
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents DT_VADE As DateTimePicker
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Text_Tutar As DCF_TEXT
    Friend WithEvents Label4 As Label
    Friend WithEvents BTN_EKLE As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents DT_TARIH As DateTimePicker
    Friend WithEvents DT_SAAT As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Label3 As Label
    Friend WithEvents TAB_ISLEM As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
End Class
End Namespace
