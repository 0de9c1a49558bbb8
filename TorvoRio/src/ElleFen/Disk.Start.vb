Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DiskContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.BTN_FIRMA
        End Function

    End Class

    Friend NotInheritable Class DiskProviderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As BASLA) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class DiskResolver

        Friend Shared Function SplitMenu(ByVal value As Object, ByVal digits As Integer, ByVal leadingDigit As TriState, ByVal parentheses As TriState, ByVal groupDigits As TriState) As String
            Return FormatNumber(value, digits, leadingDigit, parentheses, groupDigits)
        End Function

    End Class

End Namespace
