Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CARI_GOSTER
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' These fields are WithEvents, so Handles clauses bind to them. Assigning a new control to one
    ''' detaches its handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents Button_Sonraki As System.Windows.Forms.Button
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Button_Onceki As System.Windows.Forms.Button
    Friend WithEvents Text_Bonus_Yuzdesi As TorvoRio.DC_TEXT
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Text_Bonus_Barkodu As TorvoRio.DC_TEXT
    Friend WithEvents Button_BarkodUret As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text_VergiNo As TorvoRio.DC_TEXT
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text_VergiDairesi As TorvoRio.DC_TEXT
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Text_Ilce As TorvoRio.DC_TEXT
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text_Il As TorvoRio.DC_TEXT
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text_Adres As TorvoRio.DC_TEXT
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_Eposta As TorvoRio.DC_TEXT
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text_Faks As TorvoRio.DC_TEXT
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Text_Telefon As TorvoRio.DC_TEXT
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_Grup As TorvoRio.DC_COMBO
    Friend WithEvents Text_Unvani As TorvoRio.DC_TEXT
    Friend WithEvents Text_Yetkili As TorvoRio.DC_TEXT
    Friend WithEvents Text_Kodu As TorvoRio.DC_TEXT
    Friend WithEvents Option_Pasif As System.Windows.Forms.RadioButton
    Friend WithEvents Option_Aktif As System.Windows.Forms.RadioButton
    Friend WithEvents Button_KodUret As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamEklenenBorc As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_BonusBakiyeDurumu As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label_KalanBonusBakiye As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamOdenenBonus As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamEklenenBonus As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label_BakiyeDurumu As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label_KalanBakiye As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamEklenenAlacak As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Separator2 As Separator
    Friend WithEvents Label_ToplamAlacakHareketi As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label_ToplamBorcHareketi As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Each form instance gets its own Class1 and Cls_Cari objects, created before the constructor
    ''' body runs.
    ''' </summary>
    Dim CLS_FORMLAMA As New Class1
    ''' <summary>
    ''' Boolean fields start as False until code sets them.
    ''' </summary>
    Dim TOPLU_ECHK As Boolean
    Dim TOPLU_ESNT As Boolean
    Dim FORM_ISLEM As Boolean
    ''' <summary>
    ''' These are Friend, so any code in the same assembly can read or set them. The id is held as a
    ''' String, not a number.
    ''' </summary>
    Friend CARI_ID As String
    Friend CARI_KODU As String
    Friend CARI_UNVANI As String
    Dim CLS_CARI As New Cls_Cari

    ''' <summary>
    ''' Controls are Nothing until InitializeComponent runs, so any code that touches them must
    ''' follow this call. Field initializers such as CLS_FORMLAMA and CLS_CARI have already run by
    ''' this point.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
