Namespace TorvoRio
Partial Public Class Cls_Stok

    ''' <summary>Deletes the stock card that a listed movement's document names; True once it is deleted.</summary>
    Public Function EVRAK_STOK_KARTI_SIL(ByVal STOK_ID As Long) As Boolean
        ElleFen.SelectionLoader.don.STOK_KARTI_SIL(STOK_ID, "ID")
        Return CInt(ElleFen.SelectionLoader.don.SORGU("SELECT COUNT(*) FROM TIGER3STOK WHERE ID = @P0", STOK_ID).Tables(0).Rows(0)(0)) = 0
    End Function

End Class
End Namespace
