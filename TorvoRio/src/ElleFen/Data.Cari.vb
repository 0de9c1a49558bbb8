Namespace ElleFen

    Friend NotInheritable Class DataAccess

        Friend Shared Function TablesOf(ByVal ds As DataSet) As DataTableCollection
            Return ds.Tables
        End Function

        Friend Shared Function TableAt(ByVal tables As DataTableCollection, ByVal index As Integer) As DataTable
            Return tables(index)
        End Function

        Friend Shared Function RowsOf(ByVal table As DataTable) As DataRowCollection
            Return table.Rows
        End Function

        Friend Shared Function RowAt(ByVal rows As DataRowCollection, ByVal index As Integer) As DataRow
            Return rows(index)
        End Function

        Friend Shared Function RowField(ByVal row As DataRow, ByVal column As String) As Object
            Return row(column)
        End Function

    End Class

    Friend NotInheritable Class DataSets

        Friend Shared Function CreateNew() As DataSet
            Return New DataSet()
        End Function

        Friend Shared Function Query(ByVal sorgu As String) As DataSet
            Return BuilderSettings.SplitMenu(sorgu)
        End Function

    End Class

End Namespace
