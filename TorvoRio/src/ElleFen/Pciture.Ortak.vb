Namespace ElleFen

    Friend NotInheritable Class Pciture

        Friend Shared Sub SplitMenu(ByVal form As ContainerControl, ByVal value As SizeF)
            form.AutoScaleDimensions = value
        End Sub

    End Class

    Friend NotInheritable Class PcitureContext

        Friend Shared Function SplitMenu(ByVal box As Object) As Boolean
            Return box.Checked
        End Function

    End Class

    Friend NotInheritable Class PcitureQueue

        Friend Shared Function SplitMenu(ByVal row As DataRow, ByVal column As Object) As Object
            Return row(column)
        End Function

    End Class

    Friend NotInheritable Class PcitureScope

        Friend Shared Function SplitMenu(ByVal value As Object) As Integer
            Return CInt(value)
        End Function

    End Class

    Friend NotInheritable Class PcitureSerializerConditionTable

        ' The picture this getter gave lies in a resource table that the first commit lacks.
        Friend Shared Function SplitMenu() As Image
            Return Nothing
        End Function

    End Class

    Friend NotInheritable Class PcitureType

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As Integer
            Return grid.RowCount
        End Function

    End Class

End Namespace
