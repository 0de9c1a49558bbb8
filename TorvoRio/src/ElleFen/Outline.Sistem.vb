Imports FirebirdSql.Data.Services
Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineResolver

        Friend Shared Function SplitMenu(ByVal service As FbService) As FbServiceState
            Return service.State
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSet

        Friend Shared Function SplitMenu(ByVal stream As System.IO.Stream, ByVal mode As System.IO.Compression.CompressionMode) As System.IO.Compression.GZipStream
            Return New System.IO.Compression.GZipStream(stream, mode)
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSite

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_Yazici_Faturalar
        End Function

    End Class

End Namespace
