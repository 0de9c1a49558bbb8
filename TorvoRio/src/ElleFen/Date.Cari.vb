Namespace ElleFen

    Friend NotInheritable Class DateFormat

        Friend Shared Function ShortDate(ByVal value As Date) As Integer
            Return value.Day
        End Function

        Friend Shared Function ShortTime(ByVal value As Date) As Integer
            Return value.Year
        End Function

        Friend Shared Function DateOnly(ByVal value As Date) As Date
            Return value.Date
        End Function

        Friend Shared Function TimeOnly(ByVal value As Date) As String
            Return value.ToLongTimeString()
        End Function

    End Class

End Namespace
