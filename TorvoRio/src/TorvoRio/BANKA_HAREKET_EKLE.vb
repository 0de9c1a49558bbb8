' Partial Windows form whose constructor builds its designer controls, and each form instance gets
' its own new helper objects.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BANKA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim CLS As New Class1
    Dim HRK As New Cls_BankaHareket()

    Friend SourceForm As Byte

    ''' <summary>
    ''' The field initializers above run before InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
