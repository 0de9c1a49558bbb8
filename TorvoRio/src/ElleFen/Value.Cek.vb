Namespace ElleFen

    Friend NotInheritable Class ValueConversion

        Friend Shared Function ToDate(ByVal picker As DateTimePicker) As Date
            Return picker.Value
        End Function

        Friend Shared Function ToText(ByVal value As Integer) As String
            Return CStr(value)
        End Function

        Friend Shared Function ObjectToText(ByVal value As Object) As String
            Return CStr(value)
        End Function

        Friend Shared Function CleanText(ByVal value As Object) As Long
            Return CLng(value)
        End Function

        Friend Shared Function ToDecimal(ByVal value As Decimal) As Integer
            Return CInt(value)
        End Function

    End Class

End Namespace
