Imports FastReport
Imports FastReport.Data

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_BANKA_BAKIYELER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This holds Nothing until something assigns it, so anything that reads it must check for
    ''' Nothing first.
    ''' </summary>
    Dim _DataSet_REPORT As DataSet
    Dim _SQLCOMMAND_CARI As String = ""
    Dim CLS1 As New Class1
    Dim BANKA As New Cls_Banka
    ''' <summary>
    ''' This initializer runs once per form instance, during construction and before
    ''' InitializeComponent. A permission change after the form opens is not seen unless this Public
    ''' field is reassigned.
    ''' </summary>
    Public RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN As Boolean = YetkiVarmi(GUNCELLEME_IZ_KODU)
    ''' <summary>
    ''' These condition fragments start as empty strings rather than Nothing, so each one always
    ''' holds a string even when its filter has not been set.
    ''' </summary>
    Dim _SQLKOSUL_KODU As String = ""
    Dim _SQLKOSUL_BANKA As String = ""
    Dim _SQLKOSUL_HESAPADI As String = ""
    Dim _SQLKOSUL_HESAPNO As String = ""
    Dim _SQLKOSUL_IBAN As String = ""

    ''' <summary>
    ''' By the time this body runs, the field initializers above have already run. Controls must not
    ''' be touched until InitializeComponent has returned.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
End Namespace
