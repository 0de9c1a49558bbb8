' Holds the field declarations of a designer-generated Windows Forms form: grid text columns,
' buttons, a panel and two check boxes, plus private data fields and one public flag. Each control
' is declared Friend WithEvents, so other code in the same assembly can reach it and the class can
' bind its events with Handles clauses.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_FATURA_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer container for components; it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_NUMARASI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_FATURATOPLAMI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISKONTOTUTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_AraTutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KDVTUTARI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GENELTOPLAMTUTAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_VADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_DURUMU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_KaydiAc As System.Windows.Forms.Button
    Friend WithEvents Button_Temizle As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Vade As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A second group of grid columns, marked by the C1_ prefix and kept apart from the C_ columns
    ''' above.
    ''' </summary>
    Friend WithEvents C1_KdvOran As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1_AlisKdvTutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1_SatisKdvTutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1_AlistanIadeKdvTutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1_SatistanIadeKdvTutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btn_Dizayn As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button

    ''' <summary>
    ''' At class level, Dim declares Private fields; these object and DataSet references stay
    ''' Nothing until assigned.
    ''' </summary>
    Dim BILGI As Class1
    Dim FATURA As Cls_Fatura
    Dim DS_FATURA As DataSet
    Dim DS_HESAP As DataSet
    ''' <summary>
    ''' These four Decimal fields start at zero because Decimal is a value type.
    ''' </summary>
    Dim TOPLAM1 As Decimal
    Dim TOPLAM2 As Decimal
    Dim TOPLAM3 As Decimal
    Dim TOPLAM4 As Decimal

    ''' <summary>
    ''' Public field, False by default, that any code holding a form instance can read or set.
    ''' </summary>
    Public RAPOR_FATURA_HAREKETLER_GUNCELLE_IZIN As Boolean

End Class
End Namespace
