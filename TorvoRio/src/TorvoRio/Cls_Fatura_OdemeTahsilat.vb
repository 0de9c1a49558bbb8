' Partial class extending Cls_Fatura, adding one private per-instance field.
Imports System.Windows.Forms
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Cls_Fatura_OdemeTahsilat
    Inherits Cls_Fatura

    ''' <summary>
    ''' A new Class1 is created with each instance, never shared.
    ''' </summary>
    Private nextVersion As New Class1

End Class
End Namespace
