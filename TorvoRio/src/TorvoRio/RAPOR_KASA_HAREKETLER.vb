Imports ElleFen

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_KASA_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each form instance creates its own Class1 object, so it is not shared between open report
    ''' windows.
    ''' </summary>
    Dim HZM As New Class1
    ''' <summary>
    ''' This stays Nothing until a search assigns it, so any code that reads it before the first
    ''' search must check for Nothing.
    ''' </summary>
    Dim TBL_KASA_HAREKETLERI As DataSet
    ''' <summary>
    ''' Field initializers run before the constructor body, so this permission check happens once
    ''' per form instance, before any controls exist. A permission changed while the form is open is
    ''' not picked up until a new instance is created.
    ''' </summary>
    Public RAPOR_KASA_HAREKETLER_GUNCELLE_IZIN As Boolean = YetkiVarmi(207900)

    ''' <summary>
    ''' InitializeComponent must run before any control is touched, because every WithEvents control
    ''' field stays Nothing until it creates them.
    ''' </summary>
    Sub New()
        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()
    End Sub

End Class
End Namespace
