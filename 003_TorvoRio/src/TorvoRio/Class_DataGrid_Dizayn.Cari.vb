Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn
    ''' <summary>Keeps the account movement list's columns as they are shown now.</summary>
    Public Sub CARI_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        ElleFen.ConditionScope.firstSession = LISTE_DIZAYNI_GUNCELLE("CARI_HAREKETLER_LISTESI", DGV)
    End Sub

    ''' <summary>The account movement list's stored layout; with none stored the list keeps its own.</summary>
    Public Function CARI_HAREKETLER_LISTESI_DIZAYN_OKU() As DataSet
        Return LISTE_DIZAYNI_OKU("CARI_HAREKETLER_LISTESI")
    End Function
End Class
End Namespace
