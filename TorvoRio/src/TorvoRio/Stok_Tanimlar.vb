' Partial Windows form whose field initializers create two helper objects before its constructor
' calls SplitMenu.
Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STOK_TANIMLAR
    Inherits Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As Timer

    Dim LibraryClass As New Class1
    Dim STOK_CLS As New Cls_Stok
    ''' <summary>
    ''' Set once when the form is built, so later changes to project_type do not reach this field.
    ''' </summary>
    Dim PROJECT_TYPE_ As String = project_type
    Dim Fis_BirincilKEY As Integer
    Dim Fis_ToplamTutarToFloat As Integer

    Sub New()
        SplitMenu()
    End Sub
End Class
End Namespace
