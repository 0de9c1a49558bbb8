Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn
    ''' <summary>Keeps the cash movement list's columns as they are shown now.</summary>
    Public Sub KASA_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        LISTE_DIZAYNI_GUNCELLE("KASA_HAREKETLER_LISTESI", DGV)
    End Sub
End Class
End Namespace
