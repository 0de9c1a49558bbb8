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
    ''' <summary>
    ''' Clears the unread-ID list before anything else, so it is empty even when the method exits
    ''' early because the main form is missing. A modal announcement window opens only when
    ''' DUYURU_SORGULA returns False and that window is not already showing. After that, the unread
    ''' count becomes the button caption. For example, 7 shows "7", while 100 leaves the caption
    ''' blank.
    ''' </summary>
    Public Sub YENI_BILDIRIM_VARMI()
        OKUNMAYAN_DUYURULAR_ID.Clear()
        If IsNothing(My.Forms.ANA) = True Then Exit Sub
        If Not VERITABANI.DUYURU_SORGULA(ElleFen.SelectionLoader.dms) Then
            If FORM_DUYURU.Visible = False Then
                Dim SONUC As DialogResult = FORM_DUYURU.ShowDialog()
            End If
        End If
        My.Forms.ANA.BTN_BILDIRIM.Text = OKUNMAYAN_DUYURULAR_ID.Count
        If OKUNMAYAN_DUYURULAR_ID.Count > 99 Then My.Forms.ANA.BTN_BILDIRIM.Text = String.Empty
        My.Forms.ANA.Panel1.Visible = True
    End Sub
    ''' <summary>
    ''' The title and body fields are reset before DUYURU_GETIR runs. If the lookup does not set
    ''' them, an earlier announcement's text cannot appear. Any exception inside is swallowed, so
    ''' the form may be only partly updated.
    ''' </summary>
    Public Sub DUYURU_GORUNTULE(ByVal ID As Int64)
        If IsNothing(My.Forms.ANA) = True Then Exit Sub
        Try
            DUYURU_ID = 0
            DUYURU_ACIKLAMA = String.Empty
            DUYURU_BASLIK = String.Empty
            VERITABANI.DUYURU_GETIR(ID)
            With FORM_DUYURU
                DUYURU_ID = ID
                ' In VB, a String compared with Nothing is treated as empty. An empty title
                ' therefore leaves the label's previous text in place.
                If DUYURU_BASLIK <> Nothing Then .LABEL_BASLIK.Text = DUYURU_BASLIK
                Try
                    ' Assigning text that is not valid RTF throws, and the catch then shows the
                    ' same text as plain text.
                    .RichTextBox1.Rtf = DUYURU_ACIKLAMA
                Catch ex As Exception
                    .RichTextBox1.Text = DUYURU_ACIKLAMA
                End Try

                ' The background is expected as "R,G,B", for example "255, 240, 200" giving
                ' FromArgb(255, 240, 200). Fewer than three parts, non-numeric parts or values
                ' outside 0–255 throw and fall back to the window colour.
                If BILDIRIM_ZEMIN_RENGI <> Nothing Then
                    Try
                        Dim RENKLER() As String
                        Dim ILK_DEGER As String = BILDIRIM_ZEMIN_RENGI
                        Dim eski_deger As String = ILK_DEGER
                        RENKLER = eski_deger.Split(New Char() {","c})
                        .RichTextBox1.BackColor = Color.FromArgb(CInt(RENKLER(0).Trim()), CInt(RENKLER(1).Trim()), CInt(RENKLER(2).Trim()))
                    Catch ex As Exception
                        .RichTextBox1.BackColor = SystemColors.Window
                    End Try
                Else
                    .RichTextBox1.BackColor = SystemColors.Window
                End If
                Dim SIRA As Int64 = OKUNMAYAN_DUYURULAR_ID.IndexOf(ID)
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid with one row per ID in TUM_DUYURULAR_ID, in list order. Each row is read
    ''' from the shared fields that DUYURU_GETIR fills for that ID. An empty title gets a loading
    ''' placeholder.
    ''' </summary>
    Public Sub DUYURULAR_LISTESI_YUKLE()
        If IsNothing(My.Forms.ANA) = True Then Exit Sub

        FORM_DUYURU.DGV_DUYURU.Rows.Clear()
        For PageIndex As Integer = 0 To TUM_DUYURULAR_ID.Count - 1
            Dim Tablo As New DataSet
            Tablo = ElleFen.Baglanti.SorguDataSet("" & TUM_DUYURULAR_ID(PageIndex))
            VERITABANI.DUYURU_GETIR(TUM_DUYURULAR_ID(PageIndex))
            With FORM_DUYURU
                Dim BASLIK As String = String.Empty
                BASLIK = DUYURU_BASLIK
                If BASLIK = Nothing Then BASLIK = "Bildirim detayları yükleniyor..."
                Dim Added As Integer = .DGV_DUYURU.Rows.Add(DUYURU_ID, BASLIK)
                ' The last added row's title cell is bold when DUYURU_OKUNMUS is False and regular
                ' otherwise. That field starts as True and is not reset here, so a value left by
                ' an earlier lookup can carry over.
                If DUYURU_OKUNMUS = True Then
                    .DGV_DUYURU(1, .DGV_DUYURU.Rows.Count - 1).Style.Font = New Font("", 8.25F, FontStyle.Regular)
                Else
                    .DGV_DUYURU(1, .DGV_DUYURU.Rows.Count - 1).Style.Font = New Font("", 8.25F, FontStyle.Bold)
                End If
            End With
        Next
    End Sub
    ''' <summary>
    ''' Marks the announcement as read or unread for ElleFen.SelectionLoader.dms, depending on
    ''' OKUNDU.
    ''' </summary>
    Public Sub BILDIRIM_OKUNDU(ByVal DUYURU_ID As Int64, ByVal OKUNDU As Boolean)
        If IsNothing(My.Forms.ANA) = True Then Exit Sub
        If OKUNDU = True Then
            VERITABANI.DUYURU_OKUNDU(DUYURU_ID, ElleFen.SelectionLoader.dms)
        Else
            VERITABANI.DUYURU_OKUNDU_IPTAL(DUYURU_ID, ElleFen.SelectionLoader.dms)
        End If
    End Sub
    Public Sub LOCAL_BILDIRIM_OKUNDU_EKLE(ByVal DUYURU_ID As Int64)
        Dim Tablo As DataSet = ElleFen.Baglanti.SorguDataSet("" & DUYURU_ID & "")
    End Sub
End Class
End Namespace
