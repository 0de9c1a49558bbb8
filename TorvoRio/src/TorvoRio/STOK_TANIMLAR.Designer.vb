Namespace TorvoRio
Partial Class STOK_TANIMLAR
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DGV_TUR As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Kaydet_Tur As System.Windows.Forms.Button
    Friend WithEvents Text_Tur As TorvoRio.DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_Grup As TorvoRio.DC_TEXT
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet_Grup As System.Windows.Forms.Button
    Friend WithEvents DGV_GRUP As System.Windows.Forms.DataGridView
    Friend WithEvents Text_Birim As TorvoRio.DC_TEXT
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet_Birim As System.Windows.Forms.Button
    Friend WithEvents DGV_BIRIM As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents DGV_ARA_GRUP As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_Ara_Grup_Gruplar As TorvoRio.DC_COMBO
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text_Ara_Grup As TorvoRio.DC_TEXT
    Friend WithEvents Button_Kaydet_AraGrup As System.Windows.Forms.Button
    Friend WithEvents C_TUR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TUR_SIL As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet_AltGrup As System.Windows.Forms.Button
    Friend WithEvents DGV_ALT_GRUP As System.Windows.Forms.DataGridView
    Friend WithEvents Combo_Alt_Grup_AraGruplar As TorvoRio.DC_COMBO
    Friend WithEvents Text_Alt_Grup As TorvoRio.DC_TEXT
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents C_BIRIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BIRIM_SIL As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents C_GRUP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GRUP_SIL As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn2 As System.Windows.Forms.DataGridViewButtonColumn
End Class
End Namespace
