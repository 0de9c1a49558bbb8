' A Windows Forms designer partial class that declares the form's controls (DataGridViews on
' TabPages for BANKA, GIDER, CEKSENET and FATURA, with YENI/DEVIR grid pairs and option panels for
' the last three) plus private helper-object fields.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class YILSONU_DEVIR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields prefixed LBL_ are TabPages, not Labels. WithEvents lets Handles clauses bind their
    ''' events and rebinds them if a field is reassigned.
    ''' </summary>
    Friend WithEvents LBL_BANKA_DEVIR As TabPage
    Friend WithEvents DGV_BANKA_DEVIR As DataGridView
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GIDER___BEKLEMEDE_OLAN_ISLE As Panel
    ''' <summary>
    ''' Each option panel mixes CheckBox and RadioButton fields, so the CHK number does not tell the
    ''' control type.
    ''' </summary>
    Friend WithEvents GIDER_CHK2 As CheckBox
    Friend WithEvents GIDER_CHK3 As CheckBox
    Friend WithEvents GIDER_CHK1 As RadioButton
    Friend WithEvents GIDER_CHK4 As RadioButton
    Friend WithEvents TabControl6 As TabControl
    Friend WithEvents LBL_GIDER_YENI As TabPage
    Friend WithEvents DGV_GIDER_YENI As DataGridView
    Friend WithEvents LBL_GIDER_DEVIR As TabPage
    Friend WithEvents DGV_GIDER_DEVIR As DataGridView
    Friend WithEvents TabControl7 As TabControl
    Friend WithEvents LBL_CEKSENET_YENI As TabPage
    Friend WithEvents DGV_CEKSENET_YENI As DataGridView
    Friend WithEvents LBL_CEKSENET_DEVIR As TabPage
    Friend WithEvents DGV_CEKSENET_DEVIR As DataGridView
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents CEKSENET___BEKLEMEDE_OLAN_ISLE As Panel
    Friend WithEvents CEKSEN_CHK2 As CheckBox
    Friend WithEvents CEKSEN_CHK3 As RadioButton
    Friend WithEvents CEKSEN_CHK1 As RadioButton
    Friend WithEvents TabPage19 As TabPage
    Friend WithEvents TabControl8 As TabControl
    Friend WithEvents LBL_FATURA_YENI As TabPage
    Friend WithEvents DGV_FATURA_YENI As DataGridView
    Friend WithEvents LBL_FATURA_DEVIR As TabPage
    Friend WithEvents DGV_FATURA_DEVIR As DataGridView
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents FATURA___BEKLEMEDE_OLAN_ISLE As Panel
    Friend WithEvents FATURA_CHK2 As CheckBox
    Friend WithEvents FATURA_CHK3 As RadioButton
    Friend WithEvents FATURA_CHK1 As RadioButton
    Friend WithEvents Label_DevredilecekYili As Label

    ''' <summary>
    ''' Dim at class level makes these fields Private; the objects stay Nothing and counter stays 0
    ''' until assigned elsewhere.
    ''' </summary>
    Dim classGenel As Class1
    Dim classSql As Class_MSQL
    Dim classDevir As Class_Devir
    Dim counter As Integer
End Class
End Namespace
