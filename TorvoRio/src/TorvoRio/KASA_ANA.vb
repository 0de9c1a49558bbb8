' Declares the controls and private state of a Windows Forms form: toolbar and menu items, sort
' options, a timer, a tooltip, a panel, a combo box and the text columns of a data grid. The
' controls are WithEvents fields, so methods of the class can take their events through Handles
' clauses, and the plain fields hold state shared between those methods for the life of each form
' instance.
Imports System.Drawing.Printing
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class KASA_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container that can hold components such as the timer and tooltip, so the form can dispose
    ''' them together with itself.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods of this class handle this item's events through Handles clauses, and
    ''' assigning a new object to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents MenuButton_CariOdeme As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_BankadanCekilen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_BankayaYatirilan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuButton_VirmanGiris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuButton_VirmanCikis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VSeperator4 As ElleFen.ContextManager
    Friend WithEvents Button_DetayliAra As System.Windows.Forms.Button
    Friend WithEvents MenuButton_DetayliAra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnEskiKaydedilenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnYeniKaydedilenlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents İşlemTürüAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İşlemTürüAlfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AçıklamaAlfabetikAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AçıklamaAkfabetikZAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekGirenTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükGirenTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceEnYüksekÇıkanTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceEnDüşükÇıkanTutarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SıfırlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ISLEM_TURU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ACIKLAMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CARI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BANKAADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GIREN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_CIKAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Combo_KasaKartlari As DC_COMBO
    ''' <summary>
    ''' The short type name resolves through a project-level import, since neither import in this
    ''' file supplies ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents ListeDizaynToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level declares Private fields, which start as Nothing, or False for the
    ''' Boolean, until they are assigned.
    ''' </summary>
    Dim KS As Class1
    Dim FR As String
    ''' <summary>
    ''' The trailing underscore is needed because To is a reserved word in Visual Basic.
    ''' </summary>
    Dim TO_ As String
    Dim Kasa_RH As Cls_KasaHareket
    ''' <summary>
    ''' Stays Nothing until a DataSet is assigned, so reading its tables before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim DS_KASA As DataSet
    Dim WORKING As Boolean
    Dim F_KASAADI As String
    Dim ACIKLAMA As String
    Dim IPTAL As String
End Class
End Namespace
