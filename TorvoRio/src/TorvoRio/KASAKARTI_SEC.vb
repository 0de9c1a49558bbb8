' Shows every record of KASA_TANIMLARI in a grid and sends the picked record's KS_ID back into the
' combo boxes of the open KASA_HAREKET_EKLE form. Load restores saved grid and form layout,
' applies the theme, then fills the grid. Closing saves the same layout to AYAR_DOSYASI. Selecting
' by button, double-click or Alt+S all run through Button_Sec_Click. That handler decides which
' combo to fill from ElleFen.ToolboxProvider.cav and, for transfers, from KASA_HAREKET_EKLE.aoj,
' and then disposes the form.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Public Class KASAKARTI_SEC
    Dim Islem As New Class1

    Public Sub New()
        InitializeComponent()
        AddHandler DGV_KASA.Click, AddressOf DGV_KASA_Click
    End Sub

#Region "FORM UZERİNDE YAPILAN DEĞİSİKLİKLERDE SAVE VE UNDO YAPMAK İCİN KULLANILACAK KODLAR"
    ''' <summary>
    ''' Saves the grid layout first and then the form layout, matching the order in which Load reads
    ''' them back from the same AYAR_DOSYASI.
    ''' </summary>
    Sub KASAKARTI_SEC_FormClosing(sender As System.Object, e As FormClosingEventArgs) Handles Me.FormClosing
        GRID_AYAR_KAYDET(AYAR_DOSYASI, Me, DGV_KASA)
        FORM_AYAR_KAYDET(AYAR_DOSYASI, Me)
        Me.Dispose(True)
    End Sub
    Sub KASAKARTI_SEC_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose(True)
        End If
        ' And binds tighter than Or, so this runs for a bare Keys.Alt key code or for Alt held
        ' with S.
        If e.KeyCode = Keys.Alt Or e.Alt And e.KeyCode = Keys.S Then
            Button_Sec.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Layout and theme are applied before the rows are added, so the grid's columns are set up
    ''' when the data arrives.
    ''' </summary>
    Private Sub KASAKARTI_SEC_Load(sender As Object, e As EventArgs) Handles Me.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        GRID_AYAR_YUKLE(AYAR_DOSYASI, Me, DGV_KASA)
        FORM_AYAR_YUKLE(AYAR_DOSYASI, Me)
        FORM_TEMA_UYGULA(DGV_KASA, True)
        KASAKARTI_SEC_LISTESI_YUKLE()
    End Sub

#End Region

    ''' <summary>
    ''' Copies KS_ID, KS_KOD, KS_ADI, KS_GIRIS, KS_CIKIS and KS_BAKIYE into grid columns 0 to 5 in
    ''' that order. Column 0 therefore holds the ID that the select handlers read.
    ''' </summary>
    Sub KASAKARTI_SEC_LISTESI_YUKLE()
        Dim ds As New DataSet
        ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM KASA_TANIMLARI")

        ' Clearing first means reloading the list replaces the rows instead of appending to them.
        DGV_KASA.Rows.Clear()

        ' Do...Loop Until runs its body before testing, so the guard is required. With 0 rows the
        ' body would read Rows(0), and i would go to 1, which never equals 0.
        If ds.Tables(0).Rows.Count() = 0 Then
            DGV_KASA.Rows.Clear()
        Else
            Dim i As Integer = 0
            Do
                With DGV_KASA
                    .Rows.Add(ds.Tables(0).Rows(i)("KS_ID"),
                              ds.Tables(0).Rows(i)("KS_KOD"),
                              ds.Tables(0).Rows(i)("KS_ADI"),
                              ds.Tables(0).Rows(i)("KS_GIRIS"),
                              ds.Tables(0).Rows(i)("KS_CIKIS"),
                              ds.Tables(0).Rows(i)("KS_BAKIYE"))
                End With
                i += 1
            Loop Until i = ds.Tables(0).Rows.Count()
        End If

    End Sub

#Region "TOOLS"

    Private Sub Button_Sec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sec.Click
        If DGV_KASA.Rows.Count = 0 Then

        Else
            If DGV_KASA.CurrentRow.Index = -1 Then Exit Sub
            ' A row whose column 0 (KS_ID) is 0 is treated as no selection, and nothing is
            ' changed.
            If DGV_KASA.CurrentRow.Cells(0).Value = 0 Then Exit Sub

            ' Both current selections are read before the combos are rebound below. CLng turns a
            ' Nothing SelectedValue into 0. The saved values restore the combo that the grid
            ' choice does not replace.
            Dim KASA1_ID As Long = CLng(KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue)
            Dim KASA2_ID As Long = CLng(KASA_HAREKET_EKLE.Combo_Kasa2.SelectedValue)

            Dim ds As New DataSet
            ds = ElleFen.Baglanti.SorguDataSet("SELECT * FROM KASA_TANIMLARI")
            ' A second DataSet gives Combo_Kasa2 its own table. Two combos bound to one DataTable
            ' share a currency position, so choosing in one would move the other.
            Dim dsT As New DataSet
            dsT = ElleFen.Baglanti.SorguDataSet("SELECT * FROM KASA_TANIMLARI")
            If ds.Tables(0).Rows.Count() = 0 Then Exit Sub

            Select Case ElleFen.ToolboxProvider.cav
                Case MODULEKASA.KASA_SECIM_TURU.VIRMAN
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = Nothing
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.DisplayMember = "KS_ADI"
                    KASA_HAREKET_EKLE.Combo_Kasa1.ValueMember = "KS_ID"
                    KASA_HAREKET_EKLE.Combo_Kasa2.DataSource = Nothing
                    KASA_HAREKET_EKLE.Combo_Kasa2.DataSource = dsT.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa2.DisplayMember = "KS_ADI"
                    KASA_HAREKET_EKLE.Combo_Kasa2.ValueMember = "KS_ID"
                    ' When aoj is 1, the grid choice goes to the first combo and the second gets
                    ' back its earlier value; when aoj is 2 it is the other way round. Any other
                    ' aoj value leaves both combos freshly bound with no value set here.
                    If KASA_HAREKET_EKLE.aoj = 1 Then
                        KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                        KASA_HAREKET_EKLE.Combo_Kasa2.SelectedValue = KASA2_ID
                    ElseIf KASA_HAREKET_EKLE.aoj = 2 Then
                        KASA_HAREKET_EKLE.Combo_Kasa2.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                        KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = KASA1_ID
                    End If
                ' Every non-transfer mode binds only Combo_Kasa1 to the fresh table and selects
                ' the grid's ID; its DisplayMember and ValueMember are left as they are. If cav
                ' matches no case, nothing is assigned, but the form is still disposed.
                Case MODULEKASA.KASA_SECIM_TURU.TAHSILAT
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.TEDIYE
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.GELIR
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.GIDER
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.BANKAYA_YATAN
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.BANKADAN_CEKILEN
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.CEK_TAHSIL
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.SENET_TAHSIL
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.SATIS
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.ALIS
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
                Case MODULEKASA.KASA_SECIM_TURU.PERSONEL
                    KASA_HAREKET_EKLE.Combo_Kasa1.DataSource = ds.Tables(0)
                    KASA_HAREKET_EKLE.Combo_Kasa1.SelectedValue = DGV_KASA.CurrentRow.Cells(0).Value
            End Select

            Me.Dispose(True)
        End If
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Double-click goes through Button_Sec so both paths apply the same checks and combo updates.
    ''' </summary>
    Private Sub DGV_KASA_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_KASA.CellDoubleClick
        If DGV_KASA.Rows.Count = 0 Then

        Else
            If DGV_KASA.CurrentRow.Cells(0).Value = Nothing Then
                Exit Sub
            End If

            Button_Sec.PerformClick()
        End If
    End Sub

    Private Sub DGV_KASA_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_KASA.CellContentClick

    End Sub

    ''' <summary>
    ''' Sets both module-level modes to the opening-balance kind before opening KASA_KARTI_EKLE
    ''' modally, so that dialog starts in that mode.
    ''' </summary>
    Private Sub BTN_EKLE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_EKLE.Click
        MODULEKASA.KASA_GELIR_GIDER = MODULEKASA.KASA_GELIR_GIDER_TURU.KASA_ACILIS
        MODULEKASA.KASA_GELIR_GIDER_GIRIS_CIKIS = MODULEKASA.KASA_GIRIS_CIKIS_TURU.KASA_ACILIS_BAKIYE

        Dim result As DialogResult = KASA_KARTI_EKLE.ShowDialog()
    End Sub

#End Region

End Class
End Namespace
