' Search form for cari cards. On load it logs form usage and fills the group and status combos
' from one usage query. A search (Button_Ara, F9 or Enter) runs the detailed card query with the
' entered fields and passes the result to CARI_ANA or CARI_SEC, chosen by the shared
' CARI_ARAMA_TIPI value. The form then disposes itself.
Namespace TorvoRio
Public Class CARI_DETAYLI_ARA
    Dim CLS As New Cls_CARI

    Private Sub CARI_DETAYLI_ARA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Pressing F1 writes the same FormHakkinda record as closing the form.
        SQL_KAYIT(RC_Cls_IslemTipleri.FormHakkinda, Me.Text, 0, Me.Text, 0, "")
    End Sub

    Private Sub CARI_DETAYLI_ARA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            SQL_KAYIT(RC_Cls_IslemTipleri.FormHakkinda, Me.Text, 0, Me.Text, 0, "")
        End If
        If e.KeyCode = Keys.F9 Or e.KeyCode = Keys.Enter Then
            Button_Ara.PerformClick()
        End If
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form_Gelistir(Me)
        Dim TP_DT_Sorgulama As New DataSet
        TP_DT_Sorgulama = FORMUN_KULLANIMI_ILK_SORGULAMA(Me.Name)
        ' Runs the usage record on the UI thread when Load is raised from another thread.
        ' Integer.Parse throws if the label value is not numeric.
        If Me.InvokeRequired Then
            Me.Invoke(New Action(Sub()
                                     FORMUN_KULLANIMI_ILK_KAYIT(Integer.Parse(LABEL_GNKTNMLRSAYISI(TP_DT_Sorgulama)), Me.Name)
                                 End Sub))

        Else
            FORMUN_KULLANIMI_ILK_KAYIT(Integer.Parse(LABEL_GNKTNMLRSAYISI(TP_DT_Sorgulama)), Me.Name)
        End If

        Combo_Grup.Items.Clear()
        ' The blank first item lets SelectedIndex 0 work even when the query returned no rows, and
        ' it stands for "no group filter".
        Combo_Grup.Items.Add("")
        If TP_DT_Sorgulama.Tables(0).Rows.Count <> 0 Then
            CLS.COMBO_DOLDUR(Combo_Grup, TP_DT_Sorgulama, "", False, False)
        End If
        Combo_Grup.SelectedIndex = 0

        Combo_Durum.Items.Clear()
        Combo_Durum.Items.Add("")
        ' Both combos are filled from the same dataset, so they list the same items.
        If TP_DT_Sorgulama.Tables(0).Rows.Count <> 0 Then
            CLS.COMBO_DOLDUR(Combo_Durum, TP_DT_Sorgulama, "", False, False)
        End If
        Combo_Durum.SelectedIndex = 0
        Combo_Filtre.SelectedIndex = 0

        TP_KODU_KEYPRESS(Text_Kodu)
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Dispose(True)
    End Sub

    Private Sub Button_Ara_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Ara.Click
        Dim DURUM As String = String.Empty
        Dim FILTRE As String = String.Empty
        If Combo_Durum.Text = "" Then DURUM = ""
        If Combo_Durum.Text = "" Then DURUM = ""
        If Combo_Filtre.Text = Combo_Filtre.Items(1) Then FILTRE = ""
        If Combo_Filtre.Text = Combo_Filtre.Items(2) Then FILTRE = ""
        If Combo_Filtre.Text = Combo_Filtre.Items(3) Then FILTRE = ""
        ' The wait state is set on this form but cleared on CARI_ANA.
        BEKLE(Me, True)
        Dim DS As New DataSet
        DS = ElleFen.SelectionLoader.dpb.CARI_KARTLAR_LISTESI_DETAYLI_QUERY(Text_Kodu.Text, Text_Unvani.Text, Text_Yetkili.Text, Combo_Grup.Text, Text_Il.Text, Text_Ilce.Text, FILTRE, DURUM)
        Select Case CARI_ARAMA_TIPI
            Case CARI_ARAMA_TIPLERI.LISTE
                My.Forms.CARI_ANA.CARI_SORGU_LISTESI_YUKLE(DS)
            Case CARI_ARAMA_TIPLERI.SECIM
                My.Forms.CARI_SEC.CARI_SEC_LISTESI_YUKLE(DS)
            ' KAPAT loads no list, so the query result is discarded. Execution still continues to
            ' the lines below.
            Case CARI_ARAMA_TIPLERI.KAPAT
                Me.Dispose(True)
        End Select
        BEKLE(My.Forms.CARI_ANA, False)
        Me.Dispose(True)
    End Sub
End Class
End Namespace
