Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property nextVersion() As String
            Get
                Return CType(Me("nextVersion"), String)
            End Get
            Set(ByVal value As String)
                Me("nextVersion") = value
            End Set
        End Property

    End Class

End Namespace
