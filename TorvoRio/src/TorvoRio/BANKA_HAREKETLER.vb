' Declares per-form state for a Windows Forms form: a Class1 object, a DataSet, a Cls_BankaHareket
' object and seven String fields.
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Dim Islem As Class1
    ''' <summary>
    ''' Declared Friend, unlike the Private Dim fields, so other code in the same assembly can reach
    ''' this DataSet.
    ''' </summary>
    Friend DS As DataSet
    Dim BankaHareket As Cls_BankaHareket
    Dim Sorgu, Siralama As String
    Dim Filtre1, Filtre2, Filtre3, Filtre4, Filtre5 As String
End Class
End Namespace
