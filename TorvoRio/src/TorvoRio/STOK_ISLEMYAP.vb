' Declares a Windows Forms window made of labels, panels, buttons, two radio buttons, two
' date-time pickers and project-specific text and combo controls. Two public Long fields can be
' assigned by code outside the class. Each form instance also creates its own Class1 and Cls_Stok
' objects in the constructor. Both objects exist before SplitMenu is called.
Imports System.ComponentModel
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STOK_ISLEMYAP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses attach to them. Assigning a new
    ''' control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_STOKBILGI As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TEXT_KRITIKMIKTAR As System.Windows.Forms.Label
    Friend WithEvents TEXT_STOKADI As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TEXT_BARKODU As System.Windows.Forms.Label
    Friend WithEvents TEXT_KODU As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TEXT_KALANMIKTAR As System.Windows.Forms.Label
    Friend WithEvents LABEL_ISLEMBILGI As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Cari As System.Windows.Forms.Panel
    Friend WithEvents Combo_Cari1 As TorvoRio.DC_COMBO
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button_Kaydet As System.Windows.Forms.Button
    Friend WithEvents Button_Vazgec As System.Windows.Forms.Button
    Friend WithEvents Panel_Hareket As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Text_Miktar As TorvoRio.DCF_TEXT
    Friend WithEvents Text_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DT_TARIH As System.Windows.Forms.DateTimePicker
    Friend WithEvents DT_SAAT As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel_Butonlar As System.Windows.Forms.Panel
    Friend WithEvents Option_2SatisFiyati As System.Windows.Forms.RadioButton
    Friend WithEvents Option_1SatisFiyati As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_Toplam As System.Windows.Forms.Label
    Friend WithEvents Text_BirimFiyat As TorvoRio.DCF_TEXT
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Combo_Birim2 As TorvoRio.DC_COMBO
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Text_EvrakNo As TorvoRio.DC_TEXT
    Friend WithEvents Button_CariSec As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' In Visual Basic, assigning Nothing to a Long gives 0. Both IDs therefore hold 0 on a new
    ''' form until outside code assigns them.
    ''' </summary>
    Public SECILEN_STOK_ID As Long = Nothing
    Public SECILEN_STOK_HAREKET_ID As Long = Nothing
    ''' <summary>
    ''' These helpers are private to each form instance, so two open forms never share them.
    ''' </summary>
    Dim ISL As Class1
    Dim STK As Cls_Stok

    ''' <summary>
    ''' The order matters here: ISL and STK are built first, so they already exist when SplitMenu
    ''' runs.
    ''' </summary>
    Sub New()
        ISL = New Class1
        STK = New Cls_Stok
        SplitMenu()
    End Sub
End Class
End Namespace
