Namespace ElleFen

    Partial Friend NotInheritable Class ThemeHelper

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

End Namespace
