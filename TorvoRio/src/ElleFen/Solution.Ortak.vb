Namespace ElleFen

    Partial Friend NotInheritable Class SolutionSerializer

        Friend Shared Function SplitMenu(ByVal control As Control) As Integer
            Return control.Left
        End Function

    End Class

End Namespace
