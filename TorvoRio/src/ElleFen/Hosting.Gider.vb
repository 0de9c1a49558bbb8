Namespace ElleFen

    Partial Friend NotInheritable Class HostingInfo

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class HostingStack

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

End Namespace
