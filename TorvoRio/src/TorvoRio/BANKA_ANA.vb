' Declares the controls and per-instance state of a Windows Forms bank-list form: a grid with
' seven text columns, menu items for ordering and resetting the list, a tooltip, a panel and a
' timer, plus a dataset and two helper objects. The constructor builds the controls through
' InitializeComponent, after VB has already run the field initializers, including the permission
' lookup.
Imports System.Data
Imports System.Math
Imports System.Object
Imports System.Data.SqlClient
Imports System.Data.OleDb


Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BANKA_ANA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HesapTürüAlfabetikZAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekBakiyeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükBakiyeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' The grid's seven text columns, one per displayed bank field.
    ''' </summary>
    Friend WithEvents C_ID As DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As DataGridViewTextBoxColumn
    Friend WithEvents C_HESAPADI As DataGridViewTextBoxColumn
    Friend WithEvents C_HESAPNO As DataGridViewTextBoxColumn
    Friend WithEvents C_HESAPTURU As DataGridViewTextBoxColumn
    Friend WithEvents C_BAKIYE As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ListeDizaynToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ÖnceEskiKaydedilenlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖnceYeniKaydedilenlerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator

    Dim Sinif1 As New Class1
    ''' <summary>
    ''' Declared without New, so DS stays Nothing until some code assigns it.
    ''' </summary>
    Dim DS As DataSet
    Dim Banka As New Cls_Banka
    ''' <summary>
    ''' Evaluated once per form instance, before InitializeComponent runs, so an open form keeps the
    ''' value it read at construction.
    ''' </summary>
    Public BANKA_ANA_GUNCELLE_IZIN As Boolean = YetkiGetir(SayfaAdi.BankaListesi)
    ''' <summary>
    ''' The three string fields all start as Deger_Yok.
    ''' </summary>
    Dim strDeger1 As String = Deger_Yok
    Dim strDeger2 As String = Deger_Yok
    Dim strDeger3 As String = Deger_Yok

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
