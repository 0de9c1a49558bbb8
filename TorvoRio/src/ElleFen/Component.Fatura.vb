Namespace ElleFen

    Friend NotInheritable Class ComponentHelper

        Friend Shared Function SplitMenu(ByVal items As ComboBox.ObjectCollection, ByVal index As Integer) As Object
            Return items(index)
        End Function

    End Class

    Friend NotInheritable Class ComponentLayout

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Fatura, ByVal id As Long, ByVal column As String)
            sql.FATURA_ISLEM_SIL(id, column)
        End Sub

    End Class

End Namespace
