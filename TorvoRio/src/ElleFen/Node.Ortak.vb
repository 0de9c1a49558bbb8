Namespace ElleFen

    Friend NotInheritable Class NodeFactory

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As Boolean)
            column.Visible = value
        End Sub

    End Class

    Friend NotInheritable Class NodeInfo

        Friend Shared Function SplitMenu(ByVal value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function

    End Class

    Friend NotInheritable Class NodeLoader

        Friend Shared Sub SplitMenu(ByVal kasa As TorvoRio.Class_SQL_Kasa, ByVal id As String, ByVal column As String)
            kasa.KASA_HAREKET_SIL(id, column)
        End Sub

    End Class

    Friend NotInheritable Class NodeProvider

        Friend Shared Function SplitMenu(ByVal value As Object) As Boolean
            Return IsDBNull(value)
        End Function

    End Class

    Friend NotInheritable Class NodeResolver

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As String)
            form.Text = value
        End Sub

    End Class

    Friend NotInheritable Class NodeScopeConditionTable

        Friend Shared Function SplitMenu(ByVal familyName As String, ByVal emSize As Single, ByVal style As FontStyle, ByVal unit As GraphicsUnit, ByVal gdiCharSet As Byte) As Font
            Return New Font(familyName, emSize, style, unit, gdiCharSet)
        End Function

    End Class

    Friend NotInheritable Class NodeStack

        Friend Shared Function SplitMenu(ByVal text As String) As String
            Return text.ToUpper()
        End Function

    End Class

End Namespace
