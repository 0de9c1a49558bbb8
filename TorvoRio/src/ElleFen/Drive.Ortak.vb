Namespace ElleFen

    Friend NotInheritable Class DriveDictionary

        Friend Shared Sub SplitMenu(ByVal textBox As TextBoxBase, ByVal value As Color)
            textBox.ForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class DriveEditor

        Friend Shared Function SplitMenu(ByVal value As Date) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class DriveHelper

        Friend Shared Function SplitMenu(ByVal control As Control) As Integer
            Return control.Height
        End Function

    End Class

    Friend NotInheritable Class DriveLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal tabControl As TabControl, ByVal value As Integer)
            tabControl.SelectedIndex = value
        End Sub

    End Class

    Friend NotInheritable Class DriveProvider

        Friend Shared Sub SplitMenu()
            Application.Exit()
        End Sub

    End Class

    Friend NotInheritable Class DriveResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal picker As DateTimePicker, ByVal value As Boolean)
            picker.ShowUpDown = value
        End Sub

    End Class

    Friend NotInheritable Class DriveStackConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripItem, ByVal value As Image)
            item.Image = value
        End Sub

    End Class

End Namespace
