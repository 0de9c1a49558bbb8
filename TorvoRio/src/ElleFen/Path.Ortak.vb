Namespace ElleFen

    Friend NotInheritable Class PathCollection

        Friend Shared Function SplitMenu(ByVal resources As System.Resources.ResourceManager, ByVal name As String) As Object
            Return resources.GetObject(name)
        End Function

    End Class

    Friend NotInheritable Class PathLayout

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.KeyPreview = value
        End Sub

    End Class

    Friend NotInheritable Class PathSet

        Friend Shared Sub SplitMenu(ByRef target As Decimal, ByVal value As Double)
            target = New Decimal(value)
        End Sub

    End Class

End Namespace
