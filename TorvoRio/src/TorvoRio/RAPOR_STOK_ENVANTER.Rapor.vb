Namespace TorvoRio
Partial Public Class RAPOR_STOK_ENVANTER

    ''' <summary>Whether the stock card with this ID is still recorded.</summary>
    Private Function STK_STOK_KARTI_GENEL_VARMI(ByVal STOK_ID As Object) As Boolean
        Return CInt(ElleFen.SelectionLoader.don.SORGU("SELECT COUNT(*) FROM TIGER3STOK WHERE ID = @P0", STOK_ID).Tables(0).Rows(0)(0)) > 0
    End Function

End Class
End Namespace
