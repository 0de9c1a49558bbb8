Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property VarsayImzala() As Boolean
            Get
                Return CType(Me("VarsayImzala"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("VarsayImzala") = value
            End Set
        End Property

    End Class

End Namespace
