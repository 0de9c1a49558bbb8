' Declares a Windows Forms form as one part of a partial class. This part holds the menu items,
' grid columns, tooltip, panel and label that InitializeComponent creates, plus a few fields of
' form state. The constructor only calls InitializeComponent, so all control setup happens there.
' The permission flag is fixed when the instance is created.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents SonUcAykiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonAltıAydakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SonBirYıldakiHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TümHareketlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_TARIH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_EvrakNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Aciklama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Odenen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Tutar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KASA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Banka As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LBL_GIDER_TUTARI As System.Windows.Forms.Label
    Friend WithEvents ListeDizaynToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A new instance is created for each form when the form is constructed, so forms do not share
    ''' it.
    ''' </summary>
    Dim Yeni_Nesne As New Class1
    Dim DS As DataSet

    Dim SECILI_GIDERLER_CERCEVESI_SORGUSU As String
    Dim SECILI_GIDERLER_CERCEVESI_TEXT As String

    ''' <summary>
    ''' Field initializers run before the constructor body. This value is therefore read once per
    ''' instance, before InitializeComponent, and is never refreshed.
    ''' </summary>
    Public GIDER_HAREKET_GUNCELLE_IZIN As Boolean =
        ElleFen.NETWORK.ERISIM_IZNI(ElleFen.NETWORK.ERISIM_IZNI_LISTE.Gider_Hareket_Güncelle)

    Sub New()
        ' Until this runs, every control field is Nothing, so it must come before any control is
        ' used.
        Me.InitializeComponent()
    End Sub
End Class
End Namespace
