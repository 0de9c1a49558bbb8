Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property AnaMenuKRITIKSTOKBASLIKBACKCOLOR() As Integer
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKBACKCOLOR"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuKRITIKSTOKBASLIKBACKCOLOR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor() As System.Drawing.Color
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor"), System.Drawing.Color)
            End Get
            Set(ByVal value As System.Drawing.Color)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor_R() As Integer
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor_R"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor_R") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor_G() As Integer
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor_G"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor_G") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor_B() As Integer
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor_B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor_B") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor_DONGU() As Boolean
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor_DONGU"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor_DONGU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_ARTIR() As Boolean
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_ARTIR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_ARTIR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_AZALT() As Boolean
            Get
                Return CType(Me("AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_AZALT"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuKRITIKSTOKBASLIKTextColor_DONGU_AZALT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property AnaMenuFATURADURUMBASLIKBACKCOLOR() As Integer
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKBACKCOLOR"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuFATURADURUMBASLIKBACKCOLOR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor() As System.Drawing.Color
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor"), System.Drawing.Color)
            End Get
            Set(ByVal value As System.Drawing.Color)
                Me("AnaMenuFATURADURUMBASLIKTextColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor_R() As Integer
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor_R"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuFATURADURUMBASLIKTextColor_R") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor_G() As Integer
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor_G"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuFATURADURUMBASLIKTextColor_G") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor_B() As Integer
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor_B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuFATURADURUMBASLIKTextColor_B") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor_DONGU() As Boolean
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor_DONGU"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuFATURADURUMBASLIKTextColor_DONGU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor_DONGU_ARTIR() As Boolean
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor_DONGU_ARTIR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuFATURADURUMBASLIKTextColor_DONGU_ARTIR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property AnaMenuFATURADURUMBASLIKTextColor_DONGU_AZALT() As Boolean
            Get
                Return CType(Me("AnaMenuFATURADURUMBASLIKTextColor_DONGU_AZALT"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuFATURADURUMBASLIKTextColor_DONGU_AZALT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property AnaMenuYEDEKLEMEBASLIKBACKCOLOR() As Integer
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKBACKCOLOR"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuYEDEKLEMEBASLIKBACKCOLOR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor() As System.Drawing.Color
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor"), System.Drawing.Color)
            End Get
            Set(ByVal value As System.Drawing.Color)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor_R() As Integer
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor_R"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor_R") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor_G() As Integer
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor_G"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor_G") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor_B() As Integer
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor_B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor_B") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor_DONGU() As Boolean
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor_DONGU"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor_DONGU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_ARTIR() As Boolean
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_ARTIR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_ARTIR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_AZALT() As Boolean
            Get
                Return CType(Me("AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_AZALT"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuYEDEKLEMEBASLIKTextColor_DONGU_AZALT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property AnaMenuCEKSENETVadeBASLIKBACKCOLOR() As Integer
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKBACKCOLOR"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuCEKSENETVadeBASLIKBACKCOLOR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor() As System.Drawing.Color
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor"), System.Drawing.Color)
            End Get
            Set(ByVal value As System.Drawing.Color)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor_R() As Integer
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor_R"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor_R") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor_G() As Integer
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor_G"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor_G") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor_B() As Integer
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor_B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor_B") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor_DONGU() As Boolean
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor_DONGU"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor_DONGU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_ARTIR() As Boolean
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_ARTIR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_ARTIR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_AZALT() As Boolean
            Get
                Return CType(Me("AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_AZALT"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuCEKSENETVadeBASLIKTextColor_DONGU_AZALT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKBACKCOLOR() As Integer
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKBACKCOLOR"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuGIDERLERKONTROLBASLIKBACKCOLOR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor() As System.Drawing.Color
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor"), System.Drawing.Color)
            End Get
            Set(ByVal value As System.Drawing.Color)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor_R() As Integer
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_R"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_R") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor_G() As Integer
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_G"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_G") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("128")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor_B() As Integer
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_B") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU() As Boolean
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_ARTIR() As Boolean
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_ARTIR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_ARTIR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_AZALT() As Boolean
            Get
                Return CType(Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_AZALT"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AnaMenuGIDERLERKONTROLBASLIKTextColor_DONGU_AZALT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property YEDEKLEMEONEKI() As String
            Get
                Return CType(Me("YEDEKLEMEONEKI"), String)
            End Get
            Set(ByVal value As String)
                Me("YEDEKLEMEONEKI") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FirmaAdi() As String
            Get
                Return CType(Me("FirmaAdi"), String)
            End Get
            Set(ByVal value As String)
                Me("FirmaAdi") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property FTP_SUNUCU() As String
            Get
                Return CType(Me("FTP_SUNUCU"), String)
            End Get
            Set(ByVal value As String)
                Me("FTP_SUNUCU") = value
            End Set
        End Property

    End Class

End Namespace
