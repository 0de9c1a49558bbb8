' Windows Forms form that declares its menu items, grid columns, timer, tooltip and panel as
' WithEvents fields, along with data and running-total fields. The constructor passes each Decimal
' total to ElleFen.CommandSettingsPartitionSettings.SplitMenu and sets the public update flag from
' ElleFen.IconSet.SplitMenu before calling InitializeComponent, so both are set before any
' designer code runs.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CARI_ANA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handler methods that name them in a Handles clause
    ''' attach as soon as InitializeComponent assigns each control.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÖnceBorcluKartlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖnceAlacaklıKartlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SıralaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TanımlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KODU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_UNVANI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_YETKILI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_GRUP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TELEFON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_BAKIYEDURUM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListeDizaynToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Field initializers like this one run before the constructor body, so these objects already
    ''' exist when the ElleFen calls run.
    ''' </summary>
    Dim CHKLst As New Class1

    Dim BakiyeVeriSeti As DataSet

    'Veri Sınıfı
    Dim CariSinifi As New Cls_Cari

    ''' <summary>
    ''' Decimal fields start at zero until the constructor passes each one on.
    ''' </summary>
    Dim ToplamDeger1 As Decimal
    Dim ToplamDeger2 As Decimal
    Dim ToplamDeger3 As Decimal
    Public CARI_ANA_GUNCELLE_IZIN As Boolean

    ''' <summary>
    ''' Holds Nothing until something assigns it.
    ''' </summary>
    Dim GeciciNesne As Object

    Public Sub New()
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(ToplamDeger1)
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(ToplamDeger2)
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(ToplamDeger3)
        ' Any nonzero result makes the flag True, and zero makes it False.
        CARI_ANA_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(289132) <> 0
        InitializeComponent()
    End Sub

End Class
End Namespace
