' Partial Windows Forms form whose constructor builds its controls, with each form creating its
' own Class1 and Cls_CariHareket instances.
Namespace TorvoRio

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CARI_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Dim MyFunc As Class1 = New Class1
    Dim ClsHareket As Cls_CariHareket = New Cls_CariHareket
    ''' <summary>
    ''' Friend lets code in the same assembly set this; until then it stays 0.
    ''' </summary>
    Friend HareketTipi As Byte

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
