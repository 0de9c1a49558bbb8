Imports FirebirdSql.Data.FirebirdClient
Imports System.Drawing.Printing
Imports FastReport
Imports FastReport.Export.Pdf
Imports FastReport.Barcode

Namespace TorvoRio
Partial Public Class STOK_ISLEMYAP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim bmg As Class1
    ''' <summary>
    ''' Dim at class level makes this field private to the form; it stays Nothing until assigned.
    ''' </summary>
    Dim bmh As Cls_Stok
End Class
End Namespace
