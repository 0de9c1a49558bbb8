Namespace ElleFen

    Partial Friend NotInheritable Class DatabaseList

        Friend Shared Function SplitMenu(ByVal values As String()) As String
            Return String.Concat(values)
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseOptionsConditionTable

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.HighlightText
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseQueue

        Friend Shared Function SplitMenu() As Color
            Return Color.Transparent
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseScope

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal performLayout As Boolean)
            form.ResumeLayout(performLayout)
        End Sub

        Friend Shared Sub ClearContext(ByVal control As Control, ByVal performLayout As Boolean)
            control.ResumeLayout(performLayout)
        End Sub

    End Class

End Namespace
