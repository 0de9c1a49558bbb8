' Lists the rows of the KASA_KARTLARI table in the DGV_KASA grid and lets the user add, view or
' edit, delete, or mark a default record, through buttons or the F2, F3, Delete and F4 keys.
' Adding and viewing both open the modal KASA_KARTI_EKLE dialog, and the shared Kasa_Karti_Modu
' value tells it which case applies. Each time the form is activated it reloads the saved grid and
' form layout, applies the theme and rebuilds the list. On closing it saves that layout. Deletion
' checks the record's movements and carry-over rows for the current CALISMA_YILI before anything
' is removed.
Namespace TorvoRio
Partial Public Class KASA_KARTLARI

    Public Sub New()
        InitializeComponent()
        ' The handler is wired after InitializeComponent, so the grid already exists when it is
        ' attached.
        AddHandler DGV_KASA.SelectionChanged, AddressOf DGV_KASA_SelectionChanged
    End Sub

    Public Sub KASA_KARTILARI_LISTESI_YUKLE()
        Dim TESTTABLE As DataSet = BOS_DATASET()
        TESTTABLE = ElleFen.SorguDataSet("SELECT * FROM KASA_KARTLARI ORDER BY KODU")
        ' The grid is cleared before the empty check. An empty table therefore leaves an empty
        ' grid, but LABEL_KASAKARTSAYISI keeps its previous count.
        DGV_KASA.Rows.Clear()
        If TESTTABLE.Tables(0).Rows.Count = 0 Then Exit Sub
        For Sira As Integer = 0 To TESTTABLE.Tables(0).Rows.Count - 1
            With TESTTABLE.Tables(0).Rows(Sira)
                ' Column 0 holds ID. The button handlers read it through CurrentRow.Cells(0) and
                ' then query the table again with it.
                DGV_KASA.Rows.Add({.Item("ID"), .Item("KODU"), .Item("TANIM"), .Item("BAKIYE"), .Item("GIREN"), .Item("CIKAN")})
                ' The grid was just cleared and rows are added in table order, so Rows(Sira) is
                ' the grid row added on this pass. The default record is shown in bold dark blue.
                If TESTTABLE.Tables(0).Rows(Sira).Item("ID") = VARSAYILAN_KASA_ID Then
                    DGV_KASA.Rows(Sira).DefaultCellStyle.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
                    DGV_KASA.Rows(Sira).DefaultCellStyle.ForeColor = Color.DarkBlue
                End If
                ' Rows whose AKTIF is "0" get a MistyRose background. This can combine with the
                ' default-record styling above.
                If CStr(TESTTABLE.Tables(0).Rows(Sira).Item("AKTIF")) = "0" Then DGV_KASA.Rows(Sira).DefaultCellStyle.BackColor = Color.MistyRose
            End With
        Next
        LABEL_KASAKARTSAYISI.Text = "Kayıt Sayısı : " & TESTTABLE.Tables(0).Rows.Count
    End Sub

    Private Sub KASA_KARTLARI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Layout is saved before Dispose while the grid and form still hold their current sizes
        ' and columns.
        GRID_AYAR_KAYDET(AYAR_DOSYASI, Me, DGV_KASA)
        FORM_AYAR_KAYDET(AYAR_DOSYASI, Me)
        Me.Dispose(True)
    End Sub

    Private Sub KASA_KARTLARI_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.F2 Then BTN_EKLE.PerformClick
        If e.KeyCode = Keys.F3 Then BTN_GOSTER.PerformClick
        If e.KeyCode = Keys.Delete Then BTN_SIL.PerformClick
        If e.KeyCode = Keys.F4 Then Button_Varsayilan.PerformClick
    End Sub

    ''' <summary>
    ''' Activated also fires when a modal dialog such as KASA_KARTI_EKLE closes, so changes made
    ''' there appear here without an explicit refresh.
    ''' </summary>
    Private Sub KASA_KARTLARI_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        GRID_AYAR_YUKLE(AYAR_DOSYASI, Me, DGV_KASA)
        FORM_AYAR_YUKLE(AYAR_DOSYASI, Me)
        FORM_TEMA_UYGULA(DGV_KASA, True)
        KASA_KARTILARI_LISTESI_YUKLE()
    End Sub

    Private Sub BTN_EKLE_Click(sender As Object, e As EventArgs) Handles BTN_EKLE.Click
        If DEMO_SURUM Then
            Dim TUR As MsgBoxResult = MsgBox("Bu sürümde yeni kasa kartı eklenemez.", MsgBoxStyle.Exclamation)
        Else
            ' Mode 0 marks a new record. BTN_GOSTER_Click sets 1 for an existing one.
            Kasa_Karti_Modu = 0
            KASAKARTEKLE_ISLEM_TURU = KasaIslemTuru.YeniKayit
            Dim RESULT As DialogResult = KASA_KARTI_EKLE.ShowDialog()
        End If
    End Sub

    Private Sub Button_Varsayilan_Click(sender As Object, e As EventArgs) Handles Button_Varsayilan.Click
        If DGV_KASA.Rows.Count = 0 Then Exit Sub
        ' Rows with no ID value are ignored.
        If DGV_KASA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub

        Dim TESTTABLE As DataSet = BOS_DATASET()
        TESTTABLE = ElleFen.SorguDataSet(CStr("SELECT * FROM KASA_KARTLARI WHERE ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "'"))

        If TESTTABLE.Tables(0).Rows(0).Item("ID") = VARSAYILAN_KASA_ID Then
            Dim TURMESS As MsgBoxResult = MsgBox("Seçili kasa zaten varsayılan kasadır.", MsgBoxStyle.Information, "Bilgi")
        Else
            If MsgBox(TESTTABLE.Tables(0).Rows(0).Item("TANIM") & " varsayılan kasa olarak ayarlansın mı?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Varsayılan Kasa") = MsgBoxResult.No Then Exit Sub
            ' The new default is saved through AYARLARI_KAYDET, then the list is rebuilt so the
            ' bold highlight moves to the newly chosen row.
            VARSAYILAN_KASA_ID = CLng(TESTTABLE.Tables(0).Rows(0).Item("ID"))
            AYARLARI_KAYDET()
            KASA_KARTILARI_LISTESI_YUKLE()
            Dim TUR As MsgBoxResult = MsgBox("Varsayılan kasa değiştirildi.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub BTN_SIL_Click(sender As Object, e As EventArgs) Handles BTN_SIL.Click
        If DGV_KASA.Rows.Count = 0 Then Exit Sub
        If DGV_KASA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub

        Dim TESTTABLE As DataSet = BOS_DATASET()
        TESTTABLE = ElleFen.SorguDataSet(CStr("SELECT * FROM KASA_KARTLARI WHERE ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "'"))

        ' The default record can never be deleted; another one must first be made default with
        ' Button_Varsayilan.
        If TESTTABLE.Tables(0).Rows(0).Item("ID") = VARSAYILAN_KASA_ID Then
            Dim TUR As MsgBoxResult = MsgBox("Varsayılan kasa silinemez.", MsgBoxStyle.Exclamation)
        Else
            Dim TESTTABLE2 As DataSet = BOS_DATASET()
            ' Only movements in the working year CALISMA_YILI block deletion. For example, a
            ' record with no movements this year but one carry-over row asks for confirmation
            ' twice and can then be deleted.
            TESTTABLE2 = ElleFen.SorguDataSet(CStr("SELECT ID FROM KASA_HAREKETLERI WHERE KASA_ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "' AND DONEM='" & CALISMA_YILI & "'"))
            If TESTTABLE2.Tables(0).Rows.Count = 0 Then
                TESTTABLE2 = ElleFen.SorguDataSet(CStr("SELECT * FROM KASA_DEVIRLERI WHERE KASA_ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "' AND DONEM='" & CALISMA_YILI & "'"))
                If TESTTABLE2.Tables(0).Rows.Count <> 0 Then
                    If MsgBox("Kasanın devir kaydı var. Yine de silinsin mi?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
                End If
            Else
                Dim TURHAREKET As MsgBoxResult = MsgBox("Kasaya ait hareketler var, kasa kartı silinemez.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If MsgBox("Seçili kasa kartı silinsin mi?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub

            Try
                ' The value is read and the deletion is logged while the KASA_KARTLARI row still
                ' exists.
                SILINEN_KAYIT = ElleFen.SelectionLoader.SonNumaraGetir(CLng(DGV_KASA.CurrentRow.Cells(0).Value), "ID", "KASA_KARTLARI")
                ElleFen.SelectionLoader.IslemKaydet("KASA KARTI", "SİLME", Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Karti_Ekle, IslemTuru.Silme, SILINEN_KAYIT, Nothing, Nothing)
                ElleFen.SelectionLoader.doi.KASA_KARTI_SIL(CLng(DGV_KASA.CurrentRow.Cells(0).Value), "ID")
                ' For the current year's carry-over, only the movement named by the first row's
                ' HAREKET_ID is removed. The DELETE that follows then clears carry-over rows for
                ' every DONEM.
                TESTTABLE2 = ElleFen.SorguDataSet(CStr("SELECT * FROM KASA_DEVIRLERI WHERE KASA_ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "' AND DONEM='" & CALISMA_YILI & "'"))
                If TESTTABLE2.Tables(0).Rows.Count <> 0 Then
                    Dim HAREKET_ID As Long = CLng(TESTTABLE2.Tables(0).Rows(0).Item("HAREKET_ID"))
                    ElleFen.SelectionLoader.doi.KASA_HAREKET_SIL(CStr(HAREKET_ID), "HAREKET_ID")
                End If
                TESTTABLE2 = ElleFen.SorguDataSet(CStr("DELETE FROM KASA_DEVIRLERI WHERE KASA_ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "'"))
                KASA_KARTILARI_LISTESI_YUKLE()
                Dim TURSILME As MsgBoxResult = MsgBox("Kayıt silindi.", MsgBoxStyle.Information)
                ' The main form is reloaded after a successful delete. Any failure in these steps
                ' is reported only as a message.
                My.Forms.ANA.ANA_FORM_LOAD()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub BTN_GOSTER_Click(sender As Object, e As EventArgs) Handles BTN_GOSTER.Click
        If DGV_KASA.Rows.Count = 0 Then Exit Sub
        If DGV_KASA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub

        Dim TESTTABLE As DataSet = BOS_DATASET()
        ' The dialog fields are filled from a fresh database row, not from the grid cells.
        TESTTABLE = ElleFen.SorguDataSet(CStr("SELECT * FROM KASA_KARTLARI WHERE ID='" & DGV_KASA.CurrentRow.Cells(0).Value & "'"))
        If TESTTABLE.Tables(0).Rows.Count = 0 Then
            Dim TUR As MsgBoxResult = MsgBox("Kasa kartı bulunamadı.", MsgBoxStyle.Exclamation)
        Else
            With KASA_KARTI_EKLE
                .Text_Kodu.Text = CStr(TESTTABLE.Tables(0).Rows(0).Item("KODU"))
                .Text_KasaAdi.Text = CStr(TESTTABLE.Tables(0).Rows(0).Item("TANIM"))
                ' AKTIF 1 selects Option_Aktif; any other numeric value selects Option_Pasif.
                If CInt(CStr(TESTTABLE.Tables(0).Rows(0).Item("AKTIF"))) = 1 Then
                    .Option_Aktif.Checked = True
                Else
                    .Option_Pasif.Checked = True
                End If
                ' The ilk_ fields keep the values as loaded, and Secili_Kayit holds the ID, for
                ' the dialog to use in edit mode 1.
                .ilk_Kodu = CStr(TESTTABLE.Tables(0).Rows(0).Item("KODU"))
                .ilk_KasaAdi = CStr(TESTTABLE.Tables(0).Rows(0).Item("TANIM"))
                Secili_Kayit = CLng(TESTTABLE.Tables(0).Rows(0).Item("ID"))
                Kasa_Karti_Modu = 1
                Dim DURUM As DialogResult = KASA_KARTI_EKLE.ShowDialog()
            End With
        End If
    End Sub
End Class
End Namespace
