Namespace TorvoRio
Partial Class BANKA_GOSTER

    ''' <summary>
    ''' Details of the account that the card read shows beside the balances: currency, special
    ''' code, branch opening date, note, linked current account and ledger code.
    ''' </summary>
    Friend WithEvents LBL_DOVIZ_TURU As Label
    Friend WithEvents LBL_OZEL_KODU As Label
    Friend WithEvents LBL_SUBE_ACILIS_TARIHI As Label
    Friend WithEvents LBL_ACIKLAMA As Label
    Friend WithEvents LblCariHesapID As Label
    Friend WithEvents TxtBankaDefter As Label
    Friend BANKA_ADI As String

    Public Sub New()
        InitializeComponent()
        LBL_DOVIZ_TURU = New Label()
        LBL_OZEL_KODU = New Label()
        LBL_SUBE_ACILIS_TARIHI = New Label()
        LBL_ACIKLAMA = New Label()
        LblCariHesapID = New Label()
        TxtBankaDefter = New Label()
        Dim Y As Integer = 150
        For Each Etiket As Label In {LBL_DOVIZ_TURU, LBL_OZEL_KODU, LBL_SUBE_ACILIS_TARIHI, LBL_ACIKLAMA, LblCariHesapID, TxtBankaDefter}
            Etiket.Location = New Point(15, Y)
            Etiket.Size = New Size(355, 24)
            TabPage2.Controls.Add(Etiket)
            Y += 30
        Next
    End Sub

End Class
End Namespace
