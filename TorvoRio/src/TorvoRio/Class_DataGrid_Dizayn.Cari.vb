Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn
    ''' <summary>Keeps the account movement list's columns as they are shown now.</summary>
    Public Sub CARI_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.firstSession = LISTE_DIZAYNI_GUNCELLE("CARI_HAREKETLER_LISTESI", DGV)
    End Sub
End Class
End Namespace
