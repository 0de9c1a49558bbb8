Namespace TorvoRio
Partial Public Class FATURA_HAREKET

    ''' <summary>
    ''' Whether the payment is opened for editing, which the opener sets in DUZENLE.
    ''' </summary>
    Private ReadOnly Property cvj As Boolean
        Get
            Return DUZENLE
        End Get
    End Property

    ''' <summary>
    ''' Set once the bank and the cash lists have been filled.
    ''' </summary>
    Private cwa As Boolean
    Private cvz As Boolean

    ''' <summary>
    ''' The cheque details that CEK_SENET_EKBILGI fills for this payment. They are kept where the payment
    ''' posting reads them, in ElleFen.ToolboxToken.
    ''' </summary>
    Friend Property CekBankaLink As Long
        Get
            Return ElleFen.ToolboxToken.cad
        End Get
        Set(ByVal value As Long)
            ElleFen.ToolboxToken.cad = value
        End Set
    End Property

    Friend Property CekBankaAdi As String
        Get
            Return ElleFen.ToolboxToken.cae
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.cae = value
        End Set
    End Property

    Friend Property CekSubeNo As String
        Get
            Return ElleFen.ToolboxToken.caf
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.caf = value
        End Set
    End Property

    Friend Property CekHesapNo As String
        Get
            Return ElleFen.ToolboxToken.cag
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.cag = value
        End Set
    End Property

    Friend Property CekBankaIBANNo As String
        Get
            Return ElleFen.ToolboxToken.messageID
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.messageID = value
        End Set
    End Property

    Friend Property CekBorcluCari As Long
        Get
            Return ElleFen.ToolboxToken.cah
        End Get
        Set(ByVal value As Long)
            ElleFen.ToolboxToken.cah = value
        End Set
    End Property

    Friend Property CekBorcluCariAdi As String
        Get
            Return ElleFen.ToolboxToken.firstSession
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.firstSession = value
        End Set
    End Property

    Friend Property CekBorcluYetkili As String
        Get
            Return ElleFen.ToolboxToken.childSyncObject
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.childSyncObject = value
        End Set
    End Property

    Friend Property CekBorcluTelefon As String
        Get
            Return ElleFen.ToolboxToken.rootCancel
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.rootCancel = value
        End Set
    End Property

    Friend Property CekBorcluAdresi As String
        Get
            Return ElleFen.ToolboxToken.previousPath
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.previousPath = value
        End Set
    End Property

    Friend Property CekKefilCari As Long
        Get
            Return ElleFen.ToolboxToken.cai
        End Get
        Set(ByVal value As Long)
            ElleFen.ToolboxToken.cai = value
        End Set
    End Property

    Friend Property CekKefilCariAdi As String
        Get
            Return ElleFen.ToolboxToken.dataEnabled
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.dataEnabled = value
        End Set
    End Property

    Friend Property CekKefilYetkili As String
        Get
            Return ElleFen.ToolboxToken.versionLength
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.versionLength = value
        End Set
    End Property

    Friend Property CekKefilTelefon As String
        Get
            Return ElleFen.ToolboxToken.keywordsDisposed
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.keywordsDisposed = value
        End Set
    End Property

    Friend Property CekKefilAdresi As String
        Get
            Return ElleFen.ToolboxToken.windowList
        End Get
        Set(ByVal value As String)
            ElleFen.ToolboxToken.windowList = value
        End Set
    End Property

End Class
End Namespace
