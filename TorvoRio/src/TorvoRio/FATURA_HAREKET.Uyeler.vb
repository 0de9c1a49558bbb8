Namespace TorvoRio
''' <summary>
''' The names under which Cls_Fatura.FATURA_HAREKET_GORUNTULE and Cls_Fatura.KarisikListele fill this
''' window: the form label, the invoice number, account, total and remaining amount, and the grid of
''' the operations done on the invoice.
''' </summary>
Partial Public Class FATURA_HAREKET

    Friend ReadOnly Property lblISLEM_BILGI As Label
        Get
            Return LABEL_FORMBILGI
        End Get
    End Property

    Friend ReadOnly Property txtFATURA_KODU As Label
        Get
            Return Label_FaturaNo
        End Get
    End Property

    Friend ReadOnly Property txtCARI_ADI As Label
        Get
            Return Label_Cari
        End Get
    End Property

    Friend ReadOnly Property txtFATURA_TUTARI As Label
        Get
            Return Label_FaturaTutari
        End Get
    End Property

    Friend ReadOnly Property txtKALAN_TUTAR As Label
        Get
            Return Label_KalanTutar
        End Get
    End Property

    Friend ReadOnly Property TxtKalanTutar As Label
        Get
            Return Label_KalanTutar
        End Get
    End Property

    Friend ReadOnly Property LblKalanTutar As Label
        Get
            Return Label_KalanTutar
        End Get
    End Property

    Friend ReadOnly Property KAR As DataGridView
        Get
            Return DGV_ISLEMLER
        End Get
    End Property

    ''' <summary>
    ''' The invoice total as a plain number and the name of the invoice's line table, kept for the
    ''' window; neither is shown.
    ''' </summary>
    Friend lblFATURA_TUTARI As New Label
    Friend lblTABLO_ADI As New Label

    ''' <summary>
    ''' True while the invoice has an amount left to pay, so that the window adds to it.
    ''' </summary>
    Friend GUNCELLE_MODU As Boolean

    ''' <summary>
    ''' The window's number formatter, which Cls_Fatura_OdemeTahsilat's split posting takes over.
    ''' </summary>
    Friend Function SplitMenu() As Class1
        Return BS
    End Function
End Class
End Namespace
