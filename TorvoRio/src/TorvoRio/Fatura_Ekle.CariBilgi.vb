Namespace TorvoRio
Partial Public Class Fatura_Ekle

    ''' <summary>
    ''' The account of the invoice as its screen loads it: title, contact, address, tax office and tax
    ''' number, and the short code of the invoice kind.
    ''' </summary>
    Friend CARI_BILGI_1 As String
    Friend CARI_BILGI_2 As String
    Friend CARI_BILGI_3 As String
    Friend CARI_BILGI_4 As String
    Friend CARI_BILGI_5 As String
    Friend KISALTMA As String

    ''' <summary>
    ''' The kind of invoice the screen is opened for, kept where its load reads it.
    ''' </summary>
    Friend Property FATURA_TIPI As Cls_Fatura.Fatura_Tipi
        Get
            Return ElleFen.ToolboxToken.nextVersion
        End Get
        Set(ByVal value As Cls_Fatura.Fatura_Tipi)
            ElleFen.ToolboxToken.nextVersion = value
        End Set
    End Property

    ''' <summary>
    ''' Set when the list opens the screen from its new-invoice menu.
    ''' </summary>
    Friend MENUDEN_ACILDI As Boolean
End Class
End Namespace
