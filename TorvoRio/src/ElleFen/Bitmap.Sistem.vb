Imports FirebirdSql.Data.FirebirdClient

Namespace ElleFen

    Friend NotInheritable Class BitmapManager

        Friend Shared Function SplitMenu() As FbConnectionStringBuilder
            Return New FbConnectionStringBuilder()
        End Function

    End Class

    Friend NotInheritable Class BitmapTable

        Friend Shared Function SplitMenu(ByVal tarih As Date) As Integer
            Return tarih.Second
        End Function

    End Class

End Namespace
