' Loads the bank query list by handing the given DataSet unchanged to
' BANKALAR_LISTESI_ARAMA_SIRALAMA_PERFORMANCE.
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class BANKA_ANA
    Inherits System.Windows.Forms.Form

    Public Sub BANKA_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)

        BANKALAR_LISTESI_ARAMA_SIRALAMA_PERFORMANCE(DS) : Exit Sub

    End Sub

End Class
End Namespace
