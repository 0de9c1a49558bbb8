Namespace TorvoRio
Partial Public Class FATURA_ISLEM_EKLE

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The one payment entry window of the program, the form's default instance.
    ''' </summary>
    Public Shared ReadOnly Property Instance As FATURA_ISLEM_EKLE
        Get
            Return My.Forms.FATURA_ISLEM_EKLE
        End Get
    End Property

    ''' <summary>
    ''' The window that asks for the cheque details learns from ElleFen.ToolboxToken.Islem_Tipi who
    ''' opened it; KUR names this window there.
    ''' </summary>
    Private Const KUR As ElleFen.ToolboxToken.OptionsInfo = ElleFen.ToolboxToken.OptionsInfo.FATURA_ISLEM_EKLE

    Private Property Anker As ElleFen.ToolboxToken.OptionsInfo
        Get
            Return ElleFen.ToolboxToken.Islem_Tipi
        End Get
        Set(ByVal value As ElleFen.ToolboxToken.OptionsInfo)
            ElleFen.ToolboxToken.Islem_Tipi = value
        End Set
    End Property

    ''' <summary>
    ''' Adds the payment of the chosen kind, with its document number, to the open invoice's
    ''' movements and closes the window.
    ''' </summary>
    Private Sub BTN_EKLE_Click(sender As Object, e As EventArgs) Handles BTN_EKLE.Click
        islem.FATURA_ISLEM_EKLE(My.Forms.Fatura_Ekle.FATURA_TIPI, FATURA_ISLEM_EKLE_SECIM, Text_Numarasi.Text)
        Me.Close()
    End Sub
End Class
End Namespace
