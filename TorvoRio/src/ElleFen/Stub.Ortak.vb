Namespace ElleFen

    Friend NotInheritable Class StubCollectionConditionTable

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.WindowText
        End Function

    End Class

    ''' <summary>
    ''' The stock screens' shared selection: the record and the layouts chosen for it.
    ''' </summary>
    Friend NotInheritable Class StubFactory
        Friend Shared nextVersion As Long
        Friend Shared cba As NetworkFactory
        Friend Shared cbc As OptionsEditor
        Friend Shared cbe As FunctionDesigner
        Friend Enum FunctionDesigner
            nextVersion
            firstCaption
            queryList
            messageID
        End Enum
        Friend Enum NetworkFactory
            nextVersion
            firstCaption
            queryList
            messageID
            firstSession
            childSyncObject
            rootCancel
        End Enum
        Friend Enum OptionsEditor
            nextVersion
        End Enum
    End Class

    Friend NotInheritable Class StubList

        Friend Shared Function SplitMenu(ByVal first As String, ByVal second As String, ByVal third As String) As String
            Return String.Concat(first, second, third)
        End Function

    End Class

    Friend NotInheritable Class StubTree

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal value As String)
            control.Text = value
        End Sub

    End Class

End Namespace
