Namespace ElleFen

    Friend NotInheritable Class DateText

        Friend Shared Function DatePart(ByVal value As Date) As Integer
            Return value.Day
        End Function

        Friend Shared Function TimePart(ByVal value As Date) As Integer
            Return value.Year
        End Function

        Friend Shared Function DateString(ByVal value As Date) As Date
            Return value.Date
        End Function

        Friend Shared Function TimeString(ByVal value As Date) As String
            Return value.ToLongTimeString()
        End Function

    End Class

End Namespace
