Namespace ElleFen

    Friend NotInheritable Class PageTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope), ByVal listener As ActionProvider.IconScope) As Boolean
            Return listeners.Remove(listener)
        End Function

    End Class


    Partial Friend NotInheritable Class PageAttribute

        Friend Shared Function SplitMenu(ByVal column As DataGridViewColumn) As String
            Return column.Name
        End Function

    End Class

    Partial Friend NotInheritable Class PageDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal value As Date, ByVal months As Integer) As Date
            Return value.AddMonths(months)
        End Function

    End Class

    Partial Friend NotInheritable Class PageInvoker

        Friend Shared Function SplitMenu(ByVal first As String, ByVal second As String) As String
            Return String.Concat(first, second)
        End Function

    End Class

    Friend NotInheritable Class PageStack

        Friend Shared Function SplitMenu(ByVal picker As DateTimePicker) As Date
            Return picker.Value
        End Function

    End Class

End Namespace
