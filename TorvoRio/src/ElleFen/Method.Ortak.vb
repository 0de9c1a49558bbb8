Namespace ElleFen

    Friend NotInheritable Class MethodFactory

        Friend Shared Function SplitMenu() As TorvoRio.DC_COMBO
            Return New TorvoRio.DC_COMBO()
        End Function

    End Class

    Friend NotInheritable Class MethodHelper

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal font As Font)
            control.Font = font
        End Sub

    End Class

    Friend NotInheritable Class MethodQueueConditionTable

        Friend Shared Function SplitMenu() As TorvoRio.DCF_TEXT
            Return New TorvoRio.DCF_TEXT()
        End Function

    End Class

    Friend NotInheritable Class MethodSiteConditionTable

        ' The picture this getter gave lies in a resource table that the first commit lacks.
        Friend Shared Function SplitMenu() As Image
            Return Nothing
        End Function

    End Class

    Friend NotInheritable Class MethodStack

        Friend Shared Sub ClearContext(ByVal form As Form, ByVal value As FormStartPosition)
            form.StartPosition = value
        End Sub

    End Class

End Namespace
