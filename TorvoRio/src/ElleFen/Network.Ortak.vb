Namespace ElleFen

    Friend NotInheritable Class NetworkSerializerToolboxLayout

        Friend Shared Function SplitMenu() As List(Of ActionProvider.IconScope)
            Return New List(Of ActionProvider.IconScope)()
        End Function

    End Class


    Friend NotInheritable Class NetworkEventArgs

        Friend Shared Sub SplitMenu(ByVal row As DataGridViewRow, ByVal value As DataGridViewTriState)
            row.Resizable = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkQueue

        Friend Shared Function SplitMenu(ByVal value As Object) As Long
            Return CLng(value)
        End Function

    End Class

End Namespace
