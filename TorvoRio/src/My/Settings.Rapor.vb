Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BANKA_ANA_KOLONLAR() As String
            Get
                Return CType(Me("BANKA_ANA_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("BANKA_ANA_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BANKA_ANA_TEMA() As String
            Get
                Return CType(Me("BANKA_ANA_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("BANKA_ANA_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BANKA_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("BANKA_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("BANKA_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BANKA_HAREKET_TEMA() As String
            Get
                Return CType(Me("BANKA_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("BANKA_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CARI_ANA_KOLONLAR() As String
            Get
                Return CType(Me("CARI_ANA_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("CARI_ANA_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CARI_ANA_TEMA() As String
            Get
                Return CType(Me("CARI_ANA_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("CARI_ANA_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CARI_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("CARI_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("CARI_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CARI_HAREKET_TEMA() As String
            Get
                Return CType(Me("CARI_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("CARI_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CEK_SENET_KOLONLAR() As String
            Get
                Return CType(Me("CEK_SENET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("CEK_SENET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CEK_SENET_TEMA() As String
            Get
                Return CType(Me("CEK_SENET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("CEK_SENET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FATURA_ANA_KOLONLAR() As String
            Get
                Return CType(Me("FATURA_ANA_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("FATURA_ANA_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FATURA_ANA_TEMA() As String
            Get
                Return CType(Me("FATURA_ANA_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("FATURA_ANA_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FATURA_KOLONLAR() As String
            Get
                Return CType(Me("FATURA_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("FATURA_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FATURA_TEMA() As String
            Get
                Return CType(Me("FATURA_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("FATURA_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property GIDER_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("GIDER_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("GIDER_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property GIDER_HAREKET_TEMA() As String
            Get
                Return CType(Me("GIDER_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("GIDER_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KASA_ANA_KOLONLAR() As String
            Get
                Return CType(Me("KASA_ANA_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("KASA_ANA_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property KASA_ANA_TEMA() As String
            Get
                Return CType(Me("KASA_ANA_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("KASA_ANA_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_BANKA_BAKIYE_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_BANKA_BAKIYE_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_BANKA_BAKIYE_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_BANKA_BAKIYE_TEMA() As String
            Get
                Return CType(Me("RAPOR_BANKA_BAKIYE_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_BANKA_BAKIYE_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_BANKA_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_BANKA_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_BANKA_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_BANKA_HAREKET_TEMA() As String
            Get
                Return CType(Me("RAPOR_BANKA_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_BANKA_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_CARI_BAKIYE_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_CARI_BAKIYE_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_CARI_BAKIYE_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_CARI_BAKIYE_TEMA() As String
            Get
                Return CType(Me("RAPOR_CARI_BAKIYE_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_CARI_BAKIYE_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_CARI_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_CARI_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_CARI_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_CARI_HAREKET_TEMA() As String
            Get
                Return CType(Me("RAPOR_CARI_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_CARI_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_CEK_SENET_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_CEK_SENET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_CEK_SENET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_CEK_SENET_TEMA() As String
            Get
                Return CType(Me("RAPOR_CEK_SENET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_CEK_SENET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_FATURA_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_FATURA_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_FATURA_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_FATURA_HAREKET_TEMA() As String
            Get
                Return CType(Me("RAPOR_FATURA_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_FATURA_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_KASA_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_KASA_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_KASA_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_KASA_HAREKET_TEMA() As String
            Get
                Return CType(Me("RAPOR_KASA_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_KASA_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_STOK_ENVANTER_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_STOK_ENVANTER_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_STOK_ENVANTER_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_STOK_ENVANTER_TEMA() As String
            Get
                Return CType(Me("RAPOR_STOK_ENVANTER_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_STOK_ENVANTER_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_STOK_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("RAPOR_STOK_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_STOK_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property RAPOR_STOK_HAREKET_TEMA() As String
            Get
                Return CType(Me("RAPOR_STOK_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("RAPOR_STOK_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property STOK_HAREKET_KOLONLAR() As String
            Get
                Return CType(Me("STOK_HAREKET_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("STOK_HAREKET_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property STOK_HAREKET_TEMA() As String
            Get
                Return CType(Me("STOK_HAREKET_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("STOK_HAREKET_TEMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property STOK_SECIM_KOLONLAR() As String
            Get
                Return CType(Me("STOK_SECIM_KOLONLAR"), String)
            End Get
            Set(ByVal value As String)
                Me("STOK_SECIM_KOLONLAR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property STOK_SECIM_TEMA() As String
            Get
                Return CType(Me("STOK_SECIM_TEMA"), String)
            End Get
            Set(ByVal value As String)
                Me("STOK_SECIM_TEMA") = value
            End Set
        End Property

    End Class

End Namespace
