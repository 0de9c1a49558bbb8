Namespace ElleFen

    Friend NotInheritable Class LibraryIdentity

        Friend Shared Function SplitMenu(ByVal ds As DataSet, ByVal column As String) As DataView
            Return New DataView(ds.Tables(0)) With {.Sort = column}
        End Function

    End Class

End Namespace
