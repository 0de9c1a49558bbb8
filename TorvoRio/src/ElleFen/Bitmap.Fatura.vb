Namespace ElleFen

    Friend NotInheritable Class BitmapLayout

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object) As Object
            Return Microsoft.VisualBasic.CompilerServices.Operators.AndObject(left, right)
        End Function

    End Class

End Namespace
