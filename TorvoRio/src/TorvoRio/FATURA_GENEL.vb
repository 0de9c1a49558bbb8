Namespace TorvoRio
''' <summary>
''' The invoice and the movement kind that the movement screen FATURA_HAREKET works on. They are kept
''' where that screen reads them, in ElleFen.ToolboxToken.
''' </summary>
Module FATURA_GENEL
    Public Enum HAREKET_EKLEME_TURU
        YENI
        KOPYA
    End Enum

    Public SECILI_EKLEME_TURU As HAREKET_EKLEME_TURU

    Public Property SECILI_HAREKET_TIPI As Cls_Fatura.Fatura_Hareket_Tipi
        Get
            Return ElleFen.ToolboxToken.Hareket_Tipi
        End Get
        Set(ByVal value As Cls_Fatura.Fatura_Hareket_Tipi)
            ElleFen.ToolboxToken.Hareket_Tipi = value
        End Set
    End Property

    Public Property SECILI_FATURA_ID As Long
        Get
            Return ElleFen.ToolboxToken.Fatura_ID
        End Get
        Set(ByVal value As Long)
            ElleFen.ToolboxToken.Fatura_ID = value
        End Set
    End Property
End Module
End Namespace
