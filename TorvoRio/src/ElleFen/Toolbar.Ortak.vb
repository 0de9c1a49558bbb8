Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolbarProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope), ByVal index As Integer) As ActionProvider.IconScope
            Return listeners(index)
        End Function

    End Class

    Friend NotInheritable Class ToolbarTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal table As Hashtable, ByVal key As Object, ByVal value As Object)
            table(key) = value
        End Sub

    End Class


    Friend NotInheritable Class ToolbarDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal value As AutoCompleteSource)
            control.AutoCompleteSource = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarFactory

        Friend Shared Sub ClearContext(ByVal form As Form, ByVal value As FormBorderStyle)
            form.FormBorderStyle = value
        End Sub

        Friend Shared Sub SplitMenu(ByVal form As FORM_REPORT, ByVal value As FormBorderStyle)
            form.FormBorderStyle = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal text As DCF_TEXT, ByVal value As DCF_TEXT.TIP)
            text.FORMAT_TIP = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarSite

        Friend Shared Function SplitMenu(ByVal value As Object) As Boolean
            Return CBool(value)
        End Function

    End Class

End Namespace
