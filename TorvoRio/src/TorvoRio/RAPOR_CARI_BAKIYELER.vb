Imports System.Data
Imports FastReport

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_CARI_BAKIYELER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' DS is Nothing until some code assigns it. Reading a table from it before then throws.
    ''' </summary>
    Dim DS As DataSet
    ''' <summary>
    ''' Each instance of the form gets its own Class1 and Cls_Cari objects. Nothing is shared
    ''' between open copies of this screen.
    ''' </summary>
    Dim CLS As New Class1
    Dim CLS_CARI As New Cls_Cari
    ''' <summary>
    ''' Field initializers run before the constructor body, so this check happens once per form
    ''' instance. A later change to the permission is not seen until the form is created again.
    ''' </summary>
    Public RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN As Boolean = YetkiVarmi(163432)

    ''' <summary>
    ''' All six fields take the value of CALISMA_YILI (the working year) when the form is created. Later changes to
    ''' CALISMA_YILI do not reach an open form.
    ''' </summary>
    Dim FISNO As String = CALISMA_YILI
    Dim _BasYili As String = CALISMA_YILI
    Dim _UruncekiYil As String = CALISMA_YILI
    Dim _GuncelYil As String = CALISMA_YILI
    Dim _YeniYi As String = CALISMA_YILI
    Dim _BasTarihi As String = CALISMA_YILI

    ''' <summary>
    ''' Field initializers have already run when this executes, so none of them can use controls.
    ''' Those stay Nothing until InitializeComponent creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

End Namespace
