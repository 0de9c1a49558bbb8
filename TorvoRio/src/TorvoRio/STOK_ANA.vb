' Form that evaluates YetkiVarmi for two codes and creates its helper objects in field
' initializers, then calls SplitMenu from its constructor.
Imports ElleFen

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STOK_ANA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Class1 As Class1 = New Class1
    Private formYetki As Integer = YetkiVarmi(328600)
    Private ds As DataSet
    Private Cls_Stok As Cls_Stok = New Cls_Stok
    Public GRID_GUNCELLE_IZIN As Boolean = YetkiVarmi(328604)

    Public Sub New()
        MyBase.New()
        ' Runs after all field initializers, so formYetki and GRID_GUNCELLE_IZIN are already set
        ' here.
        SplitMenu()
    End Sub

End Class
End Namespace
