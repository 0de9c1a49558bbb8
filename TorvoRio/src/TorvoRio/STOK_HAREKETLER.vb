' Declares part of a Windows Forms form class, holding a DataSet, a Class1 reference and two
' string fields.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private nextVersion As System.ComponentModel.IContainer

    Dim MF As Class1
    ''' <summary>
    ''' Friend access lets any code in this assembly read or replace this DataSet directly.
    ''' </summary>
    Friend DS As DataSet
    Dim GRUP_KODU As String
    Dim IDN As String
End Class
End Namespace
