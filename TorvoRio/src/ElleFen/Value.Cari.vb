Namespace ElleFen

    Friend NotInheritable Class ValueConvert

        Friend Shared Function ToDate(ByVal picker As DateTimePicker) As Date
            Return picker.Value
        End Function

        Friend Shared Function ToText(ByVal value As Integer) As String
            Return CStr(value)
        End Function

        Friend Shared Function LongToText(ByVal value As Long) As String
            Return CStr(value)
        End Function

        Friend Shared Function ToLong(ByVal value As Object) As Long
            Return CLng(value)
        End Function

        Friend Shared Function AsString(ByVal value As Object) As String
            Return CStr(value)
        End Function

        Friend Shared Function ValueOf(ByVal combo As ComboBox) As Object
            Return combo.SelectedValue
        End Function

        Friend Shared Function TextOf(ByVal control As Control) As String
            Return control.Text
        End Function

        Friend Shared Function DateToText(ByVal value As Date) As String
            Return CStr(value)
        End Function

    End Class

End Namespace
