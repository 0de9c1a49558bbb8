' Declares the controls and per-instance settings of a Windows Forms report screen, and wires its
' events. The controls are a grid with twelve text columns, filter combo boxes, two date pickers,
' two text boxes, buttons, and total and count labels. The settings fields are filled by
' YetkiVarmi calls with numeric arguments while the form is being built. In VB, instance field
' initializers run before the constructor body, so those calls finish before InitializeComponent
' creates any control. The constructor then attaches each handler by name with AddHandler.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer container for components that are released when the form is disposed; it stays
    ''' Nothing if the designer adds none.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The results grid; its ColumnWidthChanged and MouseClick events are attached in the
    ''' constructor rather than through Handles clauses.
    ''' </summary>
    Friend WithEvents DGV_CARI As System.Windows.Forms.DataGridView
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARIKODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_UNVANI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMTURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ACIKLAMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Tutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KASAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BANKAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEMBILGI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_Yazdir As System.Windows.Forms.Button
    Friend WithEvents Button_Ara As System.Windows.Forms.Button
    Friend WithEvents Button_BankaSec As System.Windows.Forms.Button
    Friend WithEvents Combo_CariGrup As TorvoRio.DC_COMBO
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Combo_Banka As DC_COMBO
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_KasaSec As System.Windows.Forms.Button
    Friend WithEvents DT_TARIH1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Combo_Kasa As DC_COMBO
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Combo_Filtre As DC_COMBO
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Text_IslemNo As TorvoRio.DC_TEXT
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_Cari As DC_COMBO
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents Combo_IslemTuru As TorvoRio.DC_COMBO
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LBL_TOPLAMALACAK As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LBL_TOPLAMBORC As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LBL_LISTELENENKAYIT As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button_KaydiAc As System.Windows.Forms.Button
    Friend WithEvents Button_Temizle As System.Windows.Forms.Button
    Friend WithEvents LBL_ALACAKSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LBL_BORCSAYISI As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LBL_CariBakiye As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Dizayn As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button

    ''' <summary>
    ''' A new Class1 instance is created for every form, so it holds no state shared between open
    ''' report windows.
    ''' </summary>
    Dim MyFunctionClass As Class1 = New Class1
    ''' <summary>
    ''' Friend, so other code in the assembly can reach it; nothing here assigns it, so it is
    ''' Nothing until set elsewhere.
    ''' </summary>
    Friend MyDataSet As DataSet
    ''' <summary>
    ''' Public and computed once per instance; changes to the YetkiVarmi result after the form is
    ''' built do not reach this field.
    ''' </summary>
    Public RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN As Boolean = YetkiVarmi(167508)
    ''' <summary>
    ''' Starts at the Integer default of 0 until a handler stores a selection.
    ''' </summary>
    Dim SecilenKayitId As Integer
    ''' <summary>
    ''' The YetkiVarmi result goes through MyNewFunctions.ConvertLetter before it is stored as a
    ''' String. The same pattern is used for the two String settings below.
    ''' </summary>
    Dim RAPOR_CARI_HAREKETLER_VARSAYILAN As String = MyNewFunctions.ConvertLetter(YetkiVarmi(167512))
    Dim RAPOR_CARI_HAREKETLER_FILTRE_KULLANICI_ADI As Integer = YetkiVarmi(167516)
    Dim RAPOR_CARI_HAREKETLER_GUNLUK_AC As Integer = YetkiVarmi(167520)
    Dim RAPOR_CARI_HAREKETLER_ISLEM_TURLERI As String = MyNewFunctions.ConvertLetter(YetkiVarmi(167524))
    Dim RAPOR_CARI_HAREKETLER_TARIHLER As String = MyNewFunctions.ConvertLetter(YetkiVarmi(167528))
    ''' <summary>
    ''' Stored as a Long, so the YetkiVarmi result is widened or converted when the field is
    ''' initialized.
    ''' </summary>
    Dim RAPOR_CARI_HAREKETLER_LISTELENECEK_MAXLIMIT As Long = YetkiVarmi(167532)
    Dim RAPOR_CARI_HAREKETLER_DILIMLER_HALINDE_GETIR As Boolean = YetkiVarmi(167536)

    ''' <summary>
    ''' The control fields are Nothing until InitializeComponent runs. Each AddHandler must
    ''' therefore come after that call, or it throws a NullReferenceException.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf SplitMenu
        ' The handlers are bound here by method name. Renaming one of these methods means changing
        ' its AddHandler line too. If a method also gets a Handles clause for the same event, it
        ' runs twice per event.
        AddHandler Me.FormClosing, AddressOf RAPOR_CARI_HAREKETLER_FormClosing
        AddHandler Button_CariSec.Click, AddressOf ClearContext
        AddHandler Button_BankaSec.Click, AddressOf BuildActivator
        AddHandler Button_KasaSec.Click, AddressOf DisableSolution
        ' The search button runs AddPage. The pick, clear, print and open buttons each map to the
        ' method named on their own line.
        AddHandler Button_Ara.Click, AddressOf AddPage
        AddHandler Button_KaydiAc.Click, AddressOf SecilenKaydiGoster
        AddHandler Button_Temizle.Click, AddressOf Temizle
        AddHandler Button_Yazdir.Click, AddressOf Yazdir
        ' Btn_Dizayn runs YeniKayit. The pairing is set only here, whatever the button's name
        ' suggests.
        AddHandler Btn_Dizayn.Click, AddressOf YeniKayit
        ' BTN_SIL runs SecilenKaydiIsle, not a method named for deletion.
        AddHandler BTN_SIL.Click, AddressOf SecilenKaydiIsle
        ' The grid's column-resize and mouse-click events share this wiring step, so they are live
        ' once the constructor returns.
        AddHandler DGV_CARI.ColumnWidthChanged, AddressOf Grid_SutunOlayi
        AddHandler DGV_CARI.MouseClick, AddressOf Grid_MouseClick
    End Sub

End Class
End Namespace
