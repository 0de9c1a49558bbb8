Namespace ElleFen

    Partial Friend NotInheritable Class StoreCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripItem, ByVal value As Color)
            item.BackColor = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreDictionary

        Friend Shared Function SplitMenu(ByVal rows As DataGridViewRowCollection) As Integer
            Return rows.Add()
        End Function

    End Class

    Partial Friend NotInheritable Class StoreInfo

        Friend Shared Function SplitMenu(ByVal handle As RuntimeTypeHandle) As Type
            Return Type.GetTypeFromHandle(handle)
        End Function

    End Class

    Partial Friend NotInheritable Class StoreInvokerConditionTable

        Friend Shared Function SplitMenu() As Color
            Return Color.WhiteSmoke
        End Function

    End Class

    Partial Friend NotInheritable Class StoreProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As Color)
            style.ForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class StoreTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal columns As DataGridViewColumnCollection, ByVal items As DataGridViewColumn())
            columns.AddRange(items)
        End Sub

    End Class

End Namespace
