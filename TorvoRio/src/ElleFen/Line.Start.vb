Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class LineToken

        ' No layout reader for this list is in the first commit, so the list keeps its default layout.
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return New DataSet()
        End Function

    End Class

End Namespace
