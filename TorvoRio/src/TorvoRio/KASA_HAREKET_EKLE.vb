Namespace TorvoRio
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class KASA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These instances are created with each form, before the constructor body and
    ''' InitializeComponent run.
    ''' </summary>
    Dim cls As New Class1
    Dim KSHR As New Cls_KasaHareket
    ''' <summary>
    ''' As a Byte it holds 0 to 255 and starts at 0 until set.
    ''' </summary>
    Friend OzelSQL As Byte

    ''' <summary>
    ''' Any setup that touches the controls must come after InitializeComponent, which creates them.
    ''' </summary>
    Sub New()

        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra eklenen tüm başlatma kodlarını ekleyin.
    End Sub

End Class
End Namespace
