Imports System.Drawing.Printing
Imports FastReport
Imports System.Windows.Forms.DataVisualization.Charting
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class RAPOR_STOK_ENVANTER
    Inherits System.Windows.Forms.Form

    'NOT: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Created fresh for every form instance, so state held in it is not shared between two open
    ''' copies of this report.
    ''' </summary>
    Dim Cls1 As New Class1
    ''' <summary>
    ''' Declared without New, so it stays Nothing until code assigns a DataSet; any read before that
    ''' assignment throws a NullReferenceException.
    ''' </summary>
    Dim Ds As DataSet
    ''' <summary>
    ''' Also created per form instance when the form is constructed, before the constructor body
    ''' runs.
    ''' </summary>
    Dim Stok As New Cls_Stok
    ''' <summary>
    ''' Evaluated once as a field initializer, before the constructor body runs, so later changes to
    ''' the source are not seen by an open form. If the returned value cannot be converted to
    ''' Boolean, CBool throws and the form cannot be constructed.
    ''' </summary>
    Public RAPOR_STOK_ENVANTER_GUNCELLE_IZIN As Boolean = CBool(ElleFen.IconSet.SplitMenu(228612))
    'RAPOR_STOK_ENVANTER_GUNCELLE 
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        SplitMenu()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
