' Event handlers for a stock-transaction entry form. On load, the operation type in ISLEM_ID sets
' which panels show and the window height. When ISLEM_MODU is 1, load also binds the unit combo,
' fills the unit price from the selected stock's row, clears the quantity and fetches a document
' number. Keyboard shortcuts route to the form's buttons and close routine. Leaving the quantity
' or price box recomputes the line total.
Namespace TorvoRio
Partial Public Class STOK_ISLEMYAP
    Inherits System.Windows.Forms.Form

    Private Sub STOK_ISLEMYAP_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call GENEL_KAYIT_FORMCLOSING(Me, DISLEM)
    End Sub

    Private Sub STOK_ISLEMYAP_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Call Button_CariSec.PerformClick()
        End If
        If e.KeyCode = Keys.Escape Then
            Call GENEL_KAYIT_FORMCLOSING(Me, True)
        End If
        ' And binds tighter than Or, so this fires on F2 alone or on Alt+K.
        If e.KeyCode = Keys.F2 Or e.Alt And e.KeyCode = Keys.K Then
            Call Button_Kaydet.PerformClick()
        End If
    End Sub

    Private Sub STOK_ISLEMYAP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call ElleFen.SelectionLoader.FormEfekt(Me, True)
        Select Case ISLEM_ID
            Case ISLEM_TURU.ALIS_FATURASI
                Panel_Cari.Visible = True
                GroupBox1.Visible = False
                ' Sales invoice and waybill show GroupBox1 and use height 400, while purchase
                ' invoice and order slip hide it and use 360.
                Me.Height = 360
                LABEL_ISLEMBILGI.Text = ""
            Case ISLEM_TURU.SATIS_FATURASI
                Panel_Cari.Visible = True
                GroupBox1.Visible = True
                Me.Height = 400
                LABEL_ISLEMBILGI.Text = ""
            Case ISLEM_TURU.SIPARIS_FISI
                Panel_Cari.Visible = True
                GroupBox1.Visible = False
                Me.Height = 360
                LABEL_ISLEMBILGI.Text = ""
            Case ISLEM_TURU.IRSALIYE
                Panel_Cari.Visible = True
                GroupBox1.Visible = True
                Me.Height = 400
                LABEL_ISLEMBILGI.Text = ""
        End Select

        If ISLEM_MODU = 1 Then
            Dim DS_BIRIM As DataSet = New DataSet
            DS_BIRIM = ElleFen.SorguDataSet("")
            Combo_Birim2.DataSource = DS_BIRIM.Tables(0)
            Combo_Birim2.DisplayMember = ""
            Combo_Birim2.ValueMember = ""
            ' Setting the index to -1 after binding leaves no unit preselected.
            Combo_Birim2.SelectedIndex = -1
            Dim DS_STOK As DataSet = New DataSet
            DS_STOK = ElleFen.SorguDataSet("" & CStr(SECILEN_STOK_ID))
            ' Purchase invoice and order slip take their price through this line, and sales
            ' invoice and waybill through the next. The price is shown in money format.
            If ISLEM_ID = ISLEM_TURU.ALIS_FATURASI Or ISLEM_ID = ISLEM_TURU.SIPARIS_FISI Then Text_BirimFiyat.Text = CStr(ISL.FORMATLA(CStr(DS_STOK.Tables(0).Rows(0).Item("")), Class1.FORMATLAMATIPI.Para))
            If ISLEM_ID = ISLEM_TURU.SATIS_FATURASI Or ISLEM_ID = ISLEM_TURU.IRSALIYE Then Text_BirimFiyat.Text = CStr(ISL.FORMATLA(CStr(DS_STOK.Tables(0).Rows(0).Item("")), Class1.FORMATLAMATIPI.Para))
            Text_Miktar.Text = ""
            Select Case ISLEM_ID
                Case ISLEM_TURU.ALIS_FATURASI
                    ' Incoming types (purchase, order) draw from the HareketGiris number series,
                    ' outgoing types (sales, waybill) from HareketCikis.
                    Text_EvrakNo.Text = EVRAK_NO_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.STOK___Stok_Islem_HareketGiris)
                Case ISLEM_TURU.SATIS_FATURASI
                    Text_EvrakNo.Text = EVRAK_NO_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.STOK___Stok_Islem_HareketCikis)
                Case ISLEM_TURU.SIPARIS_FISI
                    Text_EvrakNo.Text = EVRAK_NO_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.STOK___Stok_Islem_HareketGiris)
                Case ISLEM_TURU.IRSALIYE
                    Text_EvrakNo.Text = EVRAK_NO_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.STOK___Stok_Islem_HareketCikis)
            End Select
        End If
        ' Focus starts on quantity, so its Leave handler fills the total once the user moves on.
        Text_Miktar.Focus()
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        ' The fields are cleared before the close routine runs.
        Call FORMU_TEMIZLE(Me)
        Call GENEL_KAYIT_FORMCLOSING(Me, True)
    End Sub

    Private Sub Text_Miktar_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_Miktar.Leave
        Try
            ' For example, quantity 3 and price 12.5 give 37.5 in money format. A blank or
            ' non-numeric entry makes CDbl throw, which is swallowed, so the previous total stays.
            Label_Toplam.Text = CStr(ISL.FORMATLA(CStr(CDbl(Text_Miktar.Text) * CDbl(Text_BirimFiyat.Text)), Class1.FORMATLAMATIPI.Para))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Text_BirimFiyat_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_BirimFiyat.Leave
        Try
            Label_Toplam.Text = CStr(ISL.FORMATLA(CStr(CDbl(Text_Miktar.Text) * CDbl(Text_BirimFiyat.Text)), Class1.FORMATLAMATIPI.Para))
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
