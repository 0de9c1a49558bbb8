' Declares the state of a Windows Forms form: three helper objects, Friend fields that other code
' in the same assembly can read or assign, and two private Boolean flags. Several fields start
' from ElleFen.IconSet.SplitMenu calls with fixed arguments, and the constructor then builds the
' designer controls.
Imports System.Drawing.Drawing2D
Imports System.Data.DataTable
Imports System.Drawing.Color
Imports System.Windows.Forms

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FATURA_HAREKET
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each form instance creates its own instances of these three classes when it is constructed.
    ''' </summary>
    Dim Genel As New Class1
    Dim Fatura As New Cls_Fatura
    Dim OdemeTahsilat As New Cls_Fatura_OdemeTahsilat


    Friend DUZENLE As Boolean = CBool(ElleFen.IconSet.SplitMenu(320544))
    Friend EMUS As Long = ElleFen.IconSet.SplitMenu(320548)
    Friend EMUSFORMADI As String = ""
    Friend EMUSULKEADI As String = ""
    Friend EMUSILCEADI As String = ""
    Friend EMUSSEHIRADI As String = ""
    Friend CARI_ID As Long = ElleFen.IconSet.SplitMenu(320552)
    Friend TIPI As String = ""
    Friend TURU As String = ""
    Friend KODU As String = ""
    Friend ADI As String = ""
    Friend FATURA_ID As Long = ElleFen.IconSet.SplitMenu(320556)
    Friend KOD As String = ""
    Friend DOVIZTURU As String = ""
    Friend KASA As String = ""
    Friend SINIRLI As String = ""
    ''' <summary>
    ''' Unlike the Friend fields, these two flags are private, so only this class can change them.
    ''' </summary>
    Private KAPANIYOR As Boolean = CBool(ElleFen.IconSet.SplitMenu(320560))
    Private YUKLENDI As Boolean = CBool(ElleFen.IconSet.SplitMenu(320564))

    Sub New()
        ' Field initializers run before this line, so every field above already holds its starting
        ' value when InitializeComponent is called.
        InitializeComponent()
    End Sub
 
End Class
End Namespace
