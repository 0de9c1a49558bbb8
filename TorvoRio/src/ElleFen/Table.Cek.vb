Namespace ElleFen

    Friend NotInheritable Class TableOps

        Friend Shared Function NewDataSet() As DataSet
            Return New DataSet()
        End Function

        Friend Shared Function Query(ByVal sorgu As String) As DataSet
            Return BuilderSettings.SplitMenu(sorgu)
        End Function

        Friend Shared Function GetTables(ByVal dataSet As DataSet) As DataTableCollection
            Return dataSet.Tables
        End Function

        Friend Shared Function GetTable(ByVal tables As DataTableCollection, ByVal index As Integer) As DataTable
            Return tables(index)
        End Function

        Friend Shared Function GetRows(ByVal table As DataTable) As DataRowCollection
            Return table.Rows
        End Function

        Friend Shared Function GetRow(ByVal rows As DataRowCollection, ByVal index As Integer) As DataRow
            Return rows(index)
        End Function

        Friend Shared Function GetField(ByVal row As DataRow, ByVal column As Object) As Object
            Return row(column)
        End Function

    End Class

End Namespace
