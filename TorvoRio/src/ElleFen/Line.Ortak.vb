Namespace ElleFen

    Friend NotInheritable Class Line

        Friend Shared Sub SplitMenu(ByVal comboBox As ComboBox, ByVal value As Integer)
            comboBox.SelectedIndex = value
        End Sub

    End Class

    Friend NotInheritable Class LineInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Boolean)
            control.TabStop = value
        End Sub

    End Class

    Friend NotInheritable Class LineListConditionTable

        Friend Shared Sub SplitMenu(ByVal items As ToolStripItemCollection, ByVal entries As ToolStripItem())
            items.AddRange(entries)
        End Sub

    End Class

    Friend NotInheritable Class LineManager

        Friend Shared Function SplitMenu(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

    End Class

    Friend NotInheritable Class LineResolver

        Friend Shared Function SplitMenu() As List(Of String)
            Return New List(Of String)()
        End Function

    End Class

    Friend NotInheritable Class LineSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal value As Boolean)
            form.KeyPreview = value
        End Sub

    End Class

    Friend NotInheritable Class LineSiteToolboxLayout

        Friend Shared Function SplitMenu(ByVal format As String, ByVal arg0 As Object, ByVal arg1 As Object) As String
            Return String.Format(format, arg0, arg1)
        End Function

    End Class

    Friend NotInheritable Class LineStack

        Friend Shared Function SplitMenu() As Color
            Return Color.Gainsboro
        End Function

    End Class

End Namespace
