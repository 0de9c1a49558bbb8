' Declares the form's fields, filled from ElleFen SplitMenu lookups when the form is constructed,
' before InitializeComponent runs.
Imports FirebirdSql.Data.FirebirdClient
Imports System.Drawing.Drawing2D
Imports FastReport

Namespace TorvoRio
Partial Public Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    Dim VT As Class1 = New Class1
    Dim CariHareketClass As Cls_CariHareket = New Cls_CariHareket

    ''' <summary>
    ''' True when the looked-up value is nonzero; it is public, so other code can read or change it.
    ''' </summary>
    Public CARI_HAREKETLER_GUNCELLE_IZIN As Boolean = ElleFen.IconSet.SplitMenu(122112) <> 0
    Dim CH_YETKI As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(122116))
    Dim CH_YETKI_TARIH As Integer = ElleFen.IconSet.SplitMenu(122120)
    Dim SH_YETKI_TARIH As Integer = ElleFen.IconSet.SplitMenu(122124)
    Dim CH_KULLANICI_ADI As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(122128))
    Dim SH_KULLANICI_ADI As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(122132))
    Dim Tab89 As DataSet = New DataSet

    ''' <summary>
    ''' The field initializers above have already run when this body starts.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
