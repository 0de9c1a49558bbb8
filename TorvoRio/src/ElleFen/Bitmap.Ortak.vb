Namespace ElleFen

    Friend NotInheritable Class BitmapEditor

        Friend Shared Function SplitMenu() As Date
            Return DateTime.Now
        End Function

    End Class

    Friend NotInheritable Class BitmapService

        Friend Shared Sub SplitMenu(ByVal milliseconds As Integer)
            System.Threading.Thread.Sleep(milliseconds)
        End Sub

    End Class

    Friend NotInheritable Class BitmapSite

        Friend Shared Function SplitMenu(ByVal value As String) As Long
            Return CLng(value)
        End Function

    End Class

End Namespace
