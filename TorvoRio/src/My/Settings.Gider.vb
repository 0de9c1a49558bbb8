Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property GIDER_HAREKET_GUNCELLE_IZIN() As Boolean
            Get
                Return CType(Me("GIDER_HAREKET_GUNCELLE_IZIN"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GIDER_HAREKET_GUNCELLE_IZIN") = value
            End Set
        End Property

    End Class

End Namespace
