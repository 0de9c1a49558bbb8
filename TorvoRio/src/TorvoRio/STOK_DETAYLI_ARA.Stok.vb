Namespace TorvoRio
Partial Public Class STOK_DETAYLI_ARA

    ''' <summary>
    ''' The data set that each lookup fills in place of this empty one.
    ''' </summary>
    Private Function BAGLAN_STOK() As DataSet
        Return New DataSet
    End Function

End Class
End Namespace
