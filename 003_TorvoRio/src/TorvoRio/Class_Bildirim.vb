Namespace TorvoRio
Public Class Class_Bildirim
    Public OKUNMAYAN_DUYURULAR_ID As New List(Of Int64)
    Public TUM_DUYURULAR_ID As New List(Of Int64)
    Public DUYURU_ID As Int64
    Public DUYURU_ACIKLAMA As String
    Public DUYURU_BASLIK As String
    Public DUYURU_TARIH As DateTime
    Public BILDIRIM_ZEMIN_RENGI As String
    Public DUYURU_OKUNMUS As Boolean = True
    Dim VERITABANI As New Class_MSQL
    Public Sub YENI_BILDIRIM_VARMI()
        OKUNMAYAN_DUYURULAR_ID.Clear()
        If IsNothing(NOT_DESTEK) = True Then Exit Sub
        If VERITABANI.OKUNMAYANLAR_SAYILDI_BILDIR(LoginInfo.KULLANICI_ADI) Then
            If FORM_DUYURU.Visible = False Then
                Dim SONUC As DialogResult = FORM_DUYURU.ShowDialog()
            End If
        End If
        FORM_DUYURU.NOT_BILDIRIM.Text = OKUNMAYAN_DUYURULAR_ID.Count
        If OKUNMAYAN_DUYURULAR_ID.Count > 99 Then FORM_DUYURU.NOT_BILDIRIM.Text = AtaNull
        FORM_DUYURU.PANEL_BILDIRIM.Visible = True
    End Sub
    Public Sub DUYURU_GORUNTULE(ByVal ID As Int64)
        If IsNothing(NOT_DESTEK) = True Then Exit Sub
        Try
            DUYURU_ID = 0
            DUYURU_ACIKLAMA = AtaNull
            DUYURU_BASLIK = AtaNull
            VERITABANI.BILDIRIM_DETAY(ID)
            With FORM_DUYURU
                DUYURU_ID = ID
                If DUYURU_BASLIK <> Nothing Then .NOT_BASLIK.Text = DUYURU_BASLIK
                Try
                    .NOT_ACIKLAMA.Rtf = DUYURU_ACIKLAMA
                Catch ex As Exception
                    .NOT_ACIKLAMA.Text = DUYURU_ACIKLAMA
                End Try

                If BILDIRIM_ZEMIN_RENGI <> Nothing Then
                    Try
                        Dim RENKLER() As String
                        Dim ILK_DEGER As String = BILDIRIM_ZEMIN_RENGI
                        Dim eski_deger As String = ILK_DEGER
                        RENKLER = eski_deger.Split(New Char() {","c})
                        .NOT_ACIKLAMA.BackColor = Color.FromArgb(CInt(RENKLER(0).Trim()), CInt(RENKLER(1).Trim()), CInt(RENKLER(2).Trim()))
                    Catch ex As Exception
                        .NOT_ACIKLAMA.BackColor = SystemColors.Window
                    End Try
                Else
                    .NOT_ACIKLAMA.BackColor = SystemColors.Window
                End If
                Dim SIRA As Int64 = OKUNMAYAN_DUYURULAR_ID.IndexOf(ID)
            End With
        Catch ex As Exception
        End Try
    End Sub
    Public Sub DUYURULAR_LISTESI_YUKLE()
        If IsNothing(NOT_DESTEK) = True Then Exit Sub

        FORM_DUYURU.GRID_NOTLAR.Rows.Clear()
        For PageIndex As Integer = 0 To TUM_DUYURULAR_ID.Count - 1
            Dim Tablo As New DataSet
            Tablo = SQL_DATASET("" & TUM_DUYURULAR_ID(PageIndex))
            VERITABANI.BILDIRIM_DETAY(TUM_DUYURULAR_ID(PageIndex))
            With FORM_DUYURU
                Dim BASLIK As String = AtaNull
                BASLIK = DUYURU_BASLIK
                If BASLIK = Nothing Then BASLIK = "Bildirim detayları yükleniyor..."
                Dim Added As Integer = .GRID_NOTLAR.Rows.Add(DUYURU_ID, BASLIK)
                If DUYURU_OKUNMUS = True Then
                    .GRID_NOTLAR(1, .GRID_NOTLAR.Rows.Count - 1).Style.Font = New Font("", 8.25F, FontStyle.Regular)
                Else
                    .GRID_NOTLAR(1, .GRID_NOTLAR.Rows.Count - 1).Style.Font = New Font("", 8.25F, FontStyle.Bold)
                End If
            End With
        Next
    End Sub
    Public Sub BILDIRIM_OKUNDU(ByVal DUYURU_ID As Int64, ByVal OKUNDU As Boolean)
        If IsNothing(NOT_DESTEK) = True Then Exit Sub
        If OKUNDU = True Then
            VERITABANI.BILDIRIM_OKUT(DUYURU_ID, LoginInfo.KULLANICI_ADI)
        Else
            VERITABANI.BILDIRIM_OKUTMA(DUYURU_ID, LoginInfo.KULLANICI_ADI)
        End If
    End Sub
    Public Sub LOCAL_BILDIRIM_OKUNDU_EKLE(ByVal DUYURU_ID As Int64)
        Dim Tablo As DataSet = SQL_DATASET("" & DUYURU_ID & "")
    End Sub
End Class
End Namespace
