Namespace ElleFen

    Friend NotInheritable Class TasimaDetayi

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As String)
            control.Text = value
        End Sub

        Friend Shared Function SplitMenu() As DataSet
            Return New DataSet()
        End Function

        Friend Shared Function SplitMenu(ByVal sorgu As String) As DataSet
            Return BuilderSettings.SplitMenu(sorgu)
        End Function

    End Class

End Namespace
