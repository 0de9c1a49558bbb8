' Collects invoice search filters, runs the detailed invoice query and hands the resulting DataSet
' to the FATURA_ANA form. Load fills the filter combos, each starting with a blank first entry
' that stands for no filter. Button_Ara_Click reads the filters, runs the query, disposes this
' dialog and then passes the result on only when FATURA_ARAMA.ARAMA_KAYNAGI is LISTE. Enter,
' Escape and F2 act as shortcuts for search, close and opening CARI_SEC.
Namespace TorvoRio
''' <summary>
''' Search dialog that runs the detailed invoice query with the chosen filters and passes the result to
''' the invoice list FATURA_ANA, but only when ARAMA_KAYNAGI is LISTE.
''' </summary>
Partial Public Class FATURA_DETAYLI_ARA
    ''' <summary>
    ''' Shared helper used to fill the combos from a DataSet and to filter key presses in the
    ''' invoice number box.
    ''' </summary>
    Dim IslemKontrol As New Class1
    Private Sub FATURA_DETAYLI_ARA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Enter runs the search, Escape closes the dialog, and F2 opens the CARI_SEC dialog through
    ''' the existing button handlers.
    ''' </summary>
    Private Sub FATURA_DETAYLI_ARA_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button_Ara.PerformClick()
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Dispose(True)
        End If

        If e.KeyCode = Keys.F2 Then
            Button_CariSec.PerformClick()
        End If
    End Sub

    Private Sub FATURA_DETAYLI_ARA_Load(sender As Object, e As EventArgs) Handles Me.Load
        PLSINIF.Fill_Form(Me, True)

        Dim VERITABANI As DataSet = FIRMA_VERITABANI()
        VERITABANI = STRSQL_DATASET("")

        ' The blank item is added before the query rows, so SelectedIndex 0 means no invoice type
        ' filter; when the query returns no rows only the blank item remains.
        Combo_FaturaTuru.Items.Clear()
        Combo_FaturaTuru.Items.Add("")
        If VERITABANI.Tables(0).Rows.Count <> 0 Then
            IslemKontrol.Fill_Combo_SQL(Combo_FaturaTuru, VERITABANI, "", True, False)
        End If
        Combo_FaturaTuru.SelectedIndex = 0

        VERITABANI = FIRMA_VERITABANI()
        VERITABANI = STRSQL_DATASET("")

        Combo_Durum.Items.Clear()
        Combo_Durum.Items.Add("")
        If VERITABANI.Tables(0).Rows.Count <> 0 Then
            IslemKontrol.Fill_Combo_SQL(Combo_Durum, VERITABANI, "", True, False)
        End If
        Combo_Durum.SelectedIndex = 0

        VERITABANI = FIRMA_VERITABANI()
        VERITABANI = STRSQL_DATASET("")

        ' Combo_Cari is data-bound, so its blank entry is inserted into the table at position 0
        ' rather than added to Items.
        STRSQL_SATIR = VERITABANI.Tables(0).NewRow()
        STRSQL_SATIR("") = ""
        STRSQL_SATIR("") = ""
        VERITABANI.Tables(0).Rows.InsertAt(STRSQL_SATIR, 0)
        Combo_Cari.DataSource = VERITABANI.Tables(0)
        Combo_Cari.DisplayMember = ""
        Combo_Cari.ValueMember = ""
        Combo_Cari.SelectedIndex = 0

        VERITABANI = FIRMA_VERITABANI()
        VERITABANI = STRSQL_DATASET("")

        Combo_Kdv.Items.Clear()
        Combo_Kdv.Items.Add("")
        If VERITABANI.Tables(0).Rows.Count <> 0 Then
            IslemKontrol.Fill_Combo_SQL(Combo_Kdv, VERITABANI, " ADI", True, False)
        End If
        Combo_Kdv.SelectedIndex = 0
    End Sub

    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click
        Dim TARIH1 As String = String.Empty
        Dim TARIH2 As String = String.Empty
        Dim CARI As String
        Dim VERITABANI As DataSet

        ' When the checkbox is clear, both dates stay empty strings. Converting through
        ' ToShortDateString drops the time of day from each picker value.
        If Check_TarihEkle.Checked Then
            TARIH1 = Format(CDate(DT_TARIH1.Value.ToShortDateString()), "")
            TARIH2 = Format(CDate(DT_TARIH2.Value.ToShortDateString()), "")
        End If

        CARI = String.Empty
        ' A selected value of 0 leaves CARI empty, so the query receives no account filter.
        If Not Combo_Cari.SelectedValue = 0 Then CARI = CStr(Combo_Cari.SelectedValue)

        PLSINIF.Cursor_Wait(Me, True)
        VERITABANI = FIRMA_VERITABANI()
        VERITABANI = PLSINIF.Sorgu.FATURA_LISTESI_DETAYLI_QUERY(TARIH1, TARIH2, Text_FaturaNo.Text, Combo_FaturaTuru.Text, Combo_Durum.Text, CARI, Combo_Kdv.Text, Text_Aciklama.Text)
        ' The wait cursor is turned on for this dialog but turned off on FATURA_ANA.
        PLSINIF.Cursor_Wait(My.Forms.FATURA_ANA, False)
        ' VERITABANI is a local variable, so it is still usable after this dialog is disposed.
        Me.Dispose(True)

        ' For any other search source the query result is not passed on.
        If FATURA_ARAMA.ARAMA_KAYNAGI = FATURA_ARAMA.AramaKaynagi.LISTE Then
            My.Forms.FATURA_ANA.FATURA_SORGU_LISTESI_YUKLE(VERITABANI)
        End If
    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Dispose(True)
    End Sub

    Private Sub Text_FaturaNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_FaturaNo.KeyPress
        Call IslemKontrol.E_FATURA_NO_CHANGE(Text_FaturaNo, sender, e)
    End Sub

    Private Sub Button_CariSec_Click(sender As Object, e As EventArgs) Handles Button_CariSec.Click
        ' This is set before the modal CARI_SEC dialog opens.
        MUSTERI_SECIMI.ACILIS_SEKLI = MUSTERI_SECIMI.AcilisSekli.FATURA

        Dim CariSelectResult As System.Windows.Forms.DialogResult = My.Forms.CARI_SEC.ShowDialog()
    End Sub
End Class
End Namespace
