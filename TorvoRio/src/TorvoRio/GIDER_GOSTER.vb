Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GIDER_GOSTER
    Inherits System.Windows.Forms.Form

    'Gerekli tasarımcı değişkeni.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because every WithEvents
    ''' field stays Nothing until it does.
    ''' </summary>
    Public Sub New()
        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each form instance gets its own copy of this object, created together with the form.
    ''' </summary>
    Dim FNC As New Class1
    ''' <summary>
    ''' Both flags start as False for every new instance of the form.
    ''' </summary>
    Dim FLAG_ENTER As Boolean
    Dim GIDERLER_LOAD_BOOL As Boolean
    ''' <summary>
    ''' These are Friend so other forms in the same assembly can set them after construction. Both
    ''' are Nothing until someone assigns them, so code that reads them has to allow for that.
    ''' </summary>
    Friend ROTA As String
    Friend AKTARMA_FORMU As String
    ''' <summary>
    ''' The code and the name the shown expense was read with (Cls_Giderler.GIDER_GORUNTULE).
    ''' </summary>
    Friend wl, wk As String

    ''' <summary>
    ''' Field initializers run when the instance is built, before InitializeComponent in the
    ''' constructor, so this object already exists when the controls are created. It lasts as long
    ''' as the form.
    ''' </summary>
    Dim GIDERLER As New Cls_Giderler
End Class
End Namespace
