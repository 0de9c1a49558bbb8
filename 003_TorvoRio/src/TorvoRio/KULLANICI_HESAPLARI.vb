Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class KULLANICI_HESAPLARI
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents CEK_SENET_EKLEME As System.Windows.Forms.CheckBox
    Friend WithEvents CEK_SENET_EKRANI As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage_Giderler As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Diger As System.Windows.Forms.TabPage
    Friend WithEvents GIDERLER_LISTESI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_ISLEM As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_SILME As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_EKLEME As System.Windows.Forms.CheckBox
    Friend WithEvents GIDERLER_EKRANI As System.Windows.Forms.CheckBox
    Friend WithEvents STOK_FIYAT_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents BIRIM_FIYATI_DEGISME As System.Windows.Forms.CheckBox
    Friend WithEvents COKLU_SATIS As System.Windows.Forms.CheckBox
    Friend WithEvents VERESIYE_SATIS As System.Windows.Forms.CheckBox
    Friend WithEvents KREDI_KARTLI_SATIS As System.Windows.Forms.CheckBox
    Friend WithEvents SATIS_RAPORU_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents INDIRIM_YAPMA As System.Windows.Forms.CheckBox
    Friend WithEvents HIZLI_BANT As System.Windows.Forms.CheckBox
    Friend WithEvents UYARILAR_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents GUNLUK_ISLEMLERI_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents RAPOR_GORME As System.Windows.Forms.CheckBox
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents CARI_HAREKETLERI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents BANKA_HAREKETLERI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents FATURA_RAPOR As System.Windows.Forms.CheckBox
    Friend WithEvents STOK_HAREKETLERI_YAZDIR As System.Windows.Forms.CheckBox
    Friend WithEvents STOK_ISLEM_YAP As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ToolTip is a component rather than a control, so it never appears in the form's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Dim at class level is Private, so only code in this class can reach this field. It stays
    ''' Nothing until something assigns it.
    ''' </summary>
    Dim Veritabani As Class1

    ''' <summary>
    ''' Friend, so other code in the assembly can read or set it. A Long field starts at 0 until it
    ''' is assigned.
    ''' </summary>
    Friend KullaniciId As Long
    ''' <summary>
    ''' Private to this class. It starts as False, so it reads False until code sets it.
    ''' </summary>
    Dim YeniKayit As Boolean

End Class

End Namespace
