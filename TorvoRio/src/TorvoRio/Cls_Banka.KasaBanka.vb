Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Cls_Banka

    ''' <summary>
    ''' The bank accounts whose code, bank name or account name contains the matching entry, with
    ''' their balance (deposits less withdrawals), oldest first.
    ''' </summary>
    Public Function BankaAra(ByVal BAGLANTI_CUMLESI As String, ByVal KODU As String, ByVal BANKA_ADI As String, ByVal HESAP_ADI As String) As DataSet
        Dim Sonuc As New DataSet
        Using Baglanti As New FbConnection(BAGLANTI_CUMLESI)
            Using Komut As New FbCommand("SELECT K.*, COALESCE(K.TOPLAM_YATIRILAN, 0) - COALESCE(K.TOPLAM_CEKILEN, 0) AS BAKIYE FROM KASABANKA K " &
                                         "WHERE UPPER(K.KODU) LIKE @KODU OR UPPER(K.BANKA_ADI) LIKE @ADI OR UPPER(K.HESAP_ADI) LIKE @HESAP ORDER BY K.ID", Baglanti)
                Komut.Parameters.AddWithValue("@KODU", "%" & UCase(KODU) & "%")
                Komut.Parameters.AddWithValue("@ADI", "%" & UCase(BANKA_ADI) & "%")
                Komut.Parameters.AddWithValue("@HESAP", "%" & UCase(HESAP_ADI) & "%")
                Using Adaptor As New FbDataAdapter(Komut)
                    Adaptor.Fill(Sonuc)
                End Using
            End Using
        End Using
        Return Sonuc
    End Function

    ''' <summary>
    ''' Opens the movement list of bank account BANKA_ID, as a dialog when DIYALOG is set; the list
    ''' has no previous/next buttons, so GECIS changes nothing there.
    ''' </summary>
    Public Sub HAREKETLERI_AC(ByVal BANKA_ID As Long, ByVal DIYALOG As Boolean, ByVal GECIS As Boolean)
        ElleFen.SelectionLoader.dpi.BANKA_HAREKET_SECILEN_BANKA_ID = BANKA_ID
        If DIYALOG Then
            My.Forms.BANKA_HAREKETLER.ShowDialog()
        Else
            My.Forms.BANKA_HAREKETLER.Show()
        End If
    End Sub

End Class
End Namespace
