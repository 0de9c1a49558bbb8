Namespace ElleFen

    Friend NotInheritable Class StubProvider

        Friend Shared Function SplitMenu(ByVal random As Random, ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
            Return random.Next(minValue, maxValue)
        End Function

    End Class

End Namespace
