Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Posts the payment or collection entered on FATURA_HAREKET for the invoice FATURA_ID, through
    ''' Cls_Fatura_OdemeTahsilat, as the movement kind ElleFen.ToolboxToken.Hareket_Tipi says: the cash
    ''' kinds take the chosen cash account, the bank kinds the chosen bank account.
    ''' </summary>
    Private Sub ODEME_TAHSILAT_KAYDET(ByVal FATURA_ID As Long)
        Dim TIPI As Fatura_Hareket_Tipi = ElleFen.ToolboxToken.Hareket_Tipi
        With My.Forms.FATURA_HAREKET
            Dim HESAP As DC_COMBO = Nothing
            If TIPI <= Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Iade_Faturasi_Odeme Then
                HESAP = .Combo_Kasa1
            ElseIf TIPI <= Fatura_Hareket_Tipi.Banka_Perakende_Satis_Iade_Faturasi_Odeme Then
                HESAP = .Combo_Banka
            End If
            Dim HESAP_ID As Long = If(HESAP Is Nothing, 0, CLng(Val(HESAP.SelectedValue)))
            Dim HESAP_ADI As String = If(HESAP Is Nothing, "", HESAP.Text)
            Dim TARIH As String = .DT_TARIH.Value.ToShortDateString() & " " & .DT_SAAT.Value.ToLongTimeString()
            Call New Cls_Fatura_OdemeTahsilat().SplitMenu(TIPI, FATURA_ID, HESAP_ID, HESAP_ADI, TARIH, .Text_Aciklama.Text, .Text_Tutar.Text)
        End With
    End Sub

    ''' <summary>
    ''' The kind of the invoice whose payment is being posted, read from the payment kind
    ''' (ElleFen.ToolboxToken.Hareket_Tipi): the payment kinds come in blocks of six, one per invoice
    ''' kind, so the place in the block names the invoice.
    ''' </summary>
    Protected Function FaturaTipi() As Fatura_Hareket_Tipi
        Dim HAREKET As Fatura_Hareket_Tipi = ElleFen.ToolboxToken.Hareket_Tipi
        If HAREKET > Fatura_Hareket_Tipi.Senet_Perakende_Satis_Iade_Faturasi_Odeme Then Return HAREKET
        Select Case CInt(HAREKET) Mod 6
            Case 0 : Return Fatura_Hareket_Tipi.ALIS_FATURASI
            Case 1 : Return Fatura_Hareket_Tipi.SATIS_FATURASI
            Case 2 : Return Fatura_Hareket_Tipi.PERAKENDE_SATIS_FATURASI
            Case 3 : Return Fatura_Hareket_Tipi.ALIS_IADE_FATURASI
            Case Else : Return Fatura_Hareket_Tipi.IADE_FATURASI
        End Select
    End Function

    ''' <summary>
    ''' FATURA_HAREKET posts through SplitMemory for a wholesale sale, JoinToolbox for a purchase
    ''' return, CleanClient for a wholesale return and ShowDialog for a retail return.
    ''' </summary>
    Friend Sub SplitMemory(ByVal FATURA_ID As Long)
        ODEME_TAHSILAT_KAYDET(FATURA_ID)
    End Sub

    Friend Sub JoinToolbox(ByVal FATURA_ID As Long)
        ODEME_TAHSILAT_KAYDET(FATURA_ID)
    End Sub

    Friend Sub CleanClient(ByVal FATURA_ID As Long)
        ODEME_TAHSILAT_KAYDET(FATURA_ID)
    End Sub

    Friend Sub ShowDialog(ByVal FATURA_ID As Long)
        ODEME_TAHSILAT_KAYDET(FATURA_ID)
    End Sub

    ''' <summary>
    ''' Opens the movements of the invoice FATURA_ID for the action ISLEM; KOPYALA opens the movement
    ''' HAREKET_ID as a copy to be added again.
    ''' </summary>
    Public Sub FaturaHareketiEkleGuncelle(ByVal FATURA_ID As Long, ByVal ISLEM As FATURA_HAREKET_ISLEM_TIPI, ByVal KOPYALA As Boolean, ByVal HAREKET_ID As Long)
        FATURA_HAREKET_GORUNTULE(FATURA_ID, ISLEM, If(KOPYALA, FATURA_GENEL.HAREKET_EKLEME_TURU.KOPYA, FATURA_GENEL.HAREKET_EKLEME_TURU.YENI), HAREKET_ID)
    End Sub
End Class
End Namespace
