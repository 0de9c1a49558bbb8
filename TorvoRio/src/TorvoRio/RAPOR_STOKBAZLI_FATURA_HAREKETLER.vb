Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_STOKBAZLI_FATURA_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The control fields above have no initializer, so each stays Nothing until
    ''' InitializeComponent assigns it. Any setup added to this constructor must come after that
    ''' call, or touching a control will throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()
    End Sub
End Class
End Namespace
