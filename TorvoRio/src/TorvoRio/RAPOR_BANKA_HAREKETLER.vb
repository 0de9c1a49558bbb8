' Windows form partial class that, on creation, records a permission flag and four date strings,
' then builds its designer controls.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Evaluated once when the form is created, so later permission changes do not affect an open
    ''' form.
    ''' </summary>
    Public RAPOR_BANKA_HAREKETLER_GUNCELLE_IZIN As Boolean = YetkiVarmi(159908)     ' izin verildiyse true gelir

    ''' <summary>
    ''' Each of the four fields calls GET_MAX_DATE separately at construction.
    ''' </summary>
    Dim AltToplam As String = GET_MAX_DATE
    Dim UstToplam As String = GET_MAX_DATE
    Dim AltToplam1 As String = GET_MAX_DATE
    Dim UstToplam1 As String = GET_MAX_DATE

    Private strProgressTable As New Class1
    Private dsProgressTable As DataSet

    ''' <summary>
    ''' Field initializers run before InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
