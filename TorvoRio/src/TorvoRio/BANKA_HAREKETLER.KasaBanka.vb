Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class BANKA_HAREKETLER

    ''' <summary>
    ''' The list is loaded when the window opens.
    ''' </summary>
    Private Sub OrderBuilder(ByVal sender As Object, ByVal e As EventArgs)
        ClearContext()
    End Sub

    ''' <summary>
    ''' Escape closes the window and F5 queries the list again.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.F5 Then ClearContext()
    End Sub

    Private Sub BTN_SORGULA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_SORGULA.Click
        ClearContext()
    End Sub

    ''' <summary>
    ''' The detailed search prints the bank movements that match it.
    ''' </summary>
    Private Sub Button_DetayliAra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_DetayliAra.Click
        My.Forms.BANKA_HAREKET_DETAYLI_ARA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reloads the movements of the bank account chosen in the bank list (all accounts when none is
    ''' chosen), narrowed by the search values stored for this list, in the order chosen from the
    ''' Sort menu, and shows the totals below the grid.
    ''' </summary>
    Friend Sub ClearContext()
        Dim Hafiza As Class_Hafiza = ElleFen.SelectionLoader.dpi
        Dim Komut As New FbCommand With {.Connection = ElleFen.Baglanti.SqlCon}
        Dim Kosullar As New List(Of String) From {"(@BANKA_ID = 0 OR BANKA_ID = @BANKA_ID)"}
        Komut.Parameters.AddWithValue("@BANKA_ID", Hafiza.BANKA_HAREKET_SECILEN_BANKA_ID)
        For i As Integer = 0 To Math.Min(Hafiza.BANKA_HAREKET_LISTESI_ARAMA___SORGU.Count, Hafiza.BANKA_HAREKET_LISTESI_ARAMA___DEGER.Count) - 1
            Dim Alan As String = CStr(Hafiza.BANKA_HAREKET_LISTESI_ARAMA___SORGU(i))
            Kosullar.Add("UPPER(" & Alan & ") LIKE @DEGER" & i)
            Komut.Parameters.AddWithValue("@DEGER" & i, "%" & UCase(CStr(Hafiza.BANKA_HAREKET_LISTESI_ARAMA___DEGER(i))) & "%")
        Next
        Komut.CommandText = "SELECT * FROM KASABANKA_HAREKET WHERE " & String.Join(" AND ", Kosullar)
        DS = New DataSet
        Using Adaptor As New FbDataAdapter(Komut)
            Adaptor.Fill(DS)
        End Using
        Dim Gorunum As New DataView(DS.Tables(0))
        Gorunum.Sort = HAREKET_SIRALAMA_IFADESI(ElleFen.SelectionLoader.dpb.BANKA___BANKA_HAREKET_SECILEN_SIRALAMA)
        DGV_BANKA.Rows.Clear()
        ' Each value goes to its column field, wherever the layout placed that column.
        Dim Kolonlar As DataGridViewColumn() = {C_ID, C_Kodu, C_Adı, C_TARIH, C_ISLEMNO, C_ISLEMTURU, C_ACIKLAMA, C_KASA, C_CARI, C_Tutar}
        Dim Giren, Cikan As Decimal
        For Each Satir As DataRowView In Gorunum
            Dim Tutar As Decimal = DefaultSayisal(Satir("GIREN")) - DefaultSayisal(Satir("CIKAN"))
            Dim Degerler As Object() = {Satir("ID"), Satir("BANKA_KODU"), Satir("BANKA_ADI"), Satir("TARIH"), Satir("ISLEMNO"), Satir("ISLEM_TURU"), Satir("ACILAMA"), Nothing, Nothing, Tutar}
            DGV_BANKA.Rows.Add(DGV_BANKA.Columns.Cast(Of DataGridViewColumn)().Select(Function(Kolon) If(Array.IndexOf(Kolonlar, Kolon) < 0, Nothing, Degerler(Array.IndexOf(Kolonlar, Kolon)))).ToArray())
            Giren += DefaultSayisal(Satir("GIREN"))
            Cikan += DefaultSayisal(Satir("CIKAN"))
        Next
        LBL_GIRIS.Text = FormatNumber(Giren, 2)
        LBL_CIKIS.Text = FormatNumber(Cikan, 2)
        LBL_TOPLAMYATIRILAN.Text = FormatNumber(Giren, 2)
        LBL_TOPLAMCEKILEN.Text = FormatNumber(Cikan, 2)
        LBL_BANKABAKIYE.Text = FormatNumber(Giren - Cikan, 2)
        LBL_TOPLAMKAYIT.Text = CStr(Gorunum.Count)
    End Sub

    Friend Shared Function HAREKET_SIRALAMA_IFADESI(ByVal SIRALAMA As Class_Query.BANKA_HAREKETLER_SIRALAMA) As String
        Select Case SIRALAMA
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN : Return "ID ASC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN : Return "ID DESC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.ISLEM_TURU_A_Z : Return "ISLEM_TURU ASC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.ISLEM_TURU_Z_A : Return "ISLEM_TURU DESC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.ACIKLAMA_A_Z : Return "ACILAMA ASC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.ACIKLAMA_Z_A : Return "ACILAMA DESC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_YUKSEK_GIREN_TUTAR, Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_COK_YATAN : Return "GIREN DESC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_DUSUK_GIREN_TUTAR, Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_AZ_YATAN : Return "GIREN ASC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_YUKSEK_CIKAN_TUTAR, Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_COK_CEKILEN : Return "CIKAN DESC"
            Case Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_DUSUK_CIKAN_TUTAR, Class_Query.BANKA_HAREKETLER_SIRALAMA.EN_AZ_CEKILEN : Return "CIKAN ASC"
            Case Else : Return ""
        End Select
    End Function

End Class
End Namespace
