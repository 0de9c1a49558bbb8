' Declares the control fields of a Windows Forms form and the state it keeps between event
' handlers. The state includes object references, decimal totals, lists of rates and values for an
' opened record. Every control field is declared WithEvents and none is created here. Controls are
' built and assigned elsewhere in the partial class. Three other reference fields, the two lists
' and all String fields start as Nothing. The numeric fields start at zero.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fatura_Ekle
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses; assigning a new control to one of
    ''' these fields moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents PANEL_TANIMLAR_BAR As Panel
    Friend WithEvents LABEL_FORMBILGI As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DT_SAAT As DateTimePicker
    Friend WithEvents DT_TARIH As DateTimePicker
    Friend WithEvents DGV_FATURA As DataGridView
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Button_KodUret As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Button_Kaydet As Button
    Friend WithEvents Button_Vazgec As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Option_1SatisFiyati As RadioButton
    Friend WithEvents Button_KartiAc As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Button_Kaldir As Button
    Friend WithEvents Button_Ekle As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Combo_Alt_Indirim As DC_COMBO
    Friend WithEvents Combo_Kdv As DC_COMBO
    Friend WithEvents Label9 As Label
    Friend WithEvents Text_Aciklama As DC_TEXT
    Friend WithEvents Text_FaturaNo As DC_TEXT
    Friend WithEvents Label_IskontoTutari As Label
    Friend WithEvents Label_AraTutar As Label
    Friend WithEvents Label_KdvTutari As Label
    Friend WithEvents Label_GenelToplamTutar As Label
    Friend WithEvents Button_sorgula As Button
    Friend WithEvents TEXT1 As DC_TEXT
    Friend WithEvents Label_ToplamTutar As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Check_Temizle As CheckBox
    Friend WithEvents Text_Indirim As DCF_TEXT
    Friend WithEvents Button_CariSec As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Button_CariDüzenle As Button
    Friend WithEvents Button_Degis As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents ComboSatirIndirim As DC_COMBO
    Friend WithEvents Label15 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ToolTip2 As ToolTip
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents CheckBox_Yazdir As CheckBox
    Friend WithEvents Check_StokHareketler As CheckBox
    Friend WithEvents Check_CariHareketler As CheckBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label

    ''' <summary>
    ''' CARI and ODEME_TAHSILAT stay Nothing until assigned, so members called on them before that
    ''' throw NullReferenceException; FATURA is the invoice class the save (Fatura_Ekle.Kaydet) calls.
    ''' </summary>
    Private CARI As Class1
    ''' <summary>
    ''' Created with New when the form is constructed, so this object exists before any handler runs
    ''' and lasts as long as the form.
    ''' </summary>
    Private FATURA As New Cls_Fatura
    Private ODEME_TAHSILAT As Cls_Fatura_OdemeTahsilat
    Friend SAYFA_ACILDI As String
    Friend ACILAN_SAYFA As String
    ''' <summary>
    ''' Integer and Decimal fields start at 0 when the form is created and keep their values across
    ''' handler calls.
    ''' </summary>
    Private ACILIS_SAYAC As Integer
    Private NEW_IND As Integer
    ''' <summary>
    ''' Decimal holds base-ten fractions such as 0.1 exactly, so sums of these amounts do not pick
    ''' up binary rounding errors.
    ''' </summary>
    Private GENEL_TEVKIFAT_ORANI As Decimal
    Private GENEL_TEVKIFAT_TUTARI As Decimal
    Private GENEL_KDVTOPLAMI As Decimal
    ''' <summary>
    ''' Declared without New, so this list and the next stay Nothing until a list is assigned;
    ''' calling Add before that throws NullReferenceException.
    ''' </summary>
    Private TEVKIFAT_ORANLARI As List(Of Decimal)
    Private TEVKIFAT_ORANLARI_ID As List(Of Short)
    ''' <summary>
    ''' The Long ID fields start at 0 and the String fields start as Nothing, not as empty strings.
    ''' </summary>
    Friend ACILAN_FATURA_ID As Long
    Friend ACILAN_FATURA_CARIID As Long
    Friend ACILAN_FATURA_CARI_UNVANI As String
    Friend ACILAN_FATURA_CARI_KODU As String
    Friend ACILAN_FATURA_FATURANO As String
    Friend ACILAN_FATURA_CARI_ADRESI As String
    Friend ACILAN_FATURA_CARI_SEHIR As String
    Friend ACILAN_FATURA_CARI_TEL As String

    ''' <summary>
    ''' Byte holds only 0 to 255; with default overflow checking, assigning a value outside that
    ''' range throws OverflowException.
    ''' </summary>
    Public FATURA_STOK_EKLE_GUNCELLE As Byte
    Public FATURA_SATIR_KDV_MANUEL_DEGISTI As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field.
    ''' </summary>
    Dim ESKI_FATURA_NO As String
    Public BOS_SATIR_EKLE As Boolean
    Dim STOK As Cls_Stok

End Class
End Namespace
