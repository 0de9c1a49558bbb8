' A stock search dialog. On load it restores saved field values and fills the type, group,
' sub-group, unit and sub-unit drop-downs from datasets, each with a leading blank entry that is
' then selected. Searching runs the detailed stock-card query with the text box and combo values.
' It then stores the DataSet on STOK_DETAYLI_LISTE, in the field for the current AKTIF_STOK_ARAMA
' source (manual, invoice or order), and hides the form. Escape and the cancel button hide the
' form rather than closing it.
Imports System.Windows.Forms

Namespace TorvoRio
Public Class STOK_DETAYLI_ARA
    ''' <summary>
    ''' Used only in Load, to fill combo boxes from the query datasets.
    ''' </summary>
    Dim Ent As New Class1
    Sub New()

        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra başlangıç işlemlerini ekleyin.

    End Sub
    Private Sub STOK_DETAYLI_ARA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
    End Sub
    ''' <summary>
    ''' F1 and F2 both call PerformClick on the search button, so keyboard searches run exactly the
    ''' same code as a mouse click.
    ''' </summary>
    Private Sub STOK_DETAYLI_ARA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            Me.Visible = False
        End If
        If (e.KeyCode = Keys.F1 Or e.KeyCode = Keys.F2) Then
            Button_Ara.PerformClick()
        End If
    End Sub
    Private Sub BAKIYE_SORGU_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before the combos are rebuilt, and the later SelectedIndex = 0 lines set each combo
        ' to its blank first item.
        LOAD_FORMDATA(Me, True)
        Dim SORGU_TUR As DataSet = BAGLAN_STOK()
        SORGU_TUR = ElleFen.SorguDataSet("")
        Combo_Tur.Items.Clear()
        Combo_Tur.Items.Add("")
        Dim SORGU_GRUP, SORGU_ARAGRUP, SORGU_ALTGRUP, SORGU_BIRIM, SORGU_ALTBIRIM As DataSet
        ' If the dataset has no rows, COMBO_DOLDUR is skipped and only the blank item remains, so
        ' index 0 is still valid.
        If SORGU_TUR.Tables(0).Rows.Count > 0 Then
            Ent.COMBO_DOLDUR(Combo_Tur, SORGU_TUR, "RAPORTUR", True, False)
        End If
        Combo_Tur.SelectedIndex = 0

        SORGU_GRUP = BAGLAN_STOK()
        SORGU_GRUP = ElleFen.SorguDataSet("")
        Combo_Grup.Items.Clear()
        Combo_Grup.Items.Add("")
        If SORGU_GRUP.Tables(0).Rows.Count > 0 Then
            Ent.COMBO_DOLDUR(Combo_Grup, SORGU_GRUP, "GRUP", True, False)
        End If
        Combo_Grup.SelectedIndex = 0

        SORGU_ARAGRUP = BAGLAN_STOK()
        SORGU_ARAGRUP = ElleFen.SorguDataSet("")
        Combo_Ara_Grup.Items.Clear()
        Combo_Ara_Grup.Items.Add("")
        If SORGU_ARAGRUP.Tables(0).Rows.Count > 0 Then
            Ent.COMBO_DOLDUR(Combo_Ara_Grup, SORGU_ARAGRUP, "ARAGRUP", True, False)
        End If
        Combo_Ara_Grup.SelectedIndex = 0

        SORGU_ALTGRUP = BAGLAN_STOK()
        SORGU_ALTGRUP = ElleFen.SorguDataSet("")
        Combo_Alt_Grup.Items.Clear()
        Combo_Alt_Grup.Items.Add("")
        If SORGU_ALTGRUP.Tables(0).Rows.Count > 0 Then
            Ent.COMBO_DOLDUR(Combo_Alt_Grup, SORGU_ALTGRUP, "ALTGRUP", True, False)
        End If
        Combo_Alt_Grup.SelectedIndex = 0

        SORGU_BIRIM = BAGLAN_STOK()
        SORGU_BIRIM = ElleFen.SorguDataSet("")
        Combo_Birim.Items.Clear()
        Combo_Birim.Items.Add("")
        If SORGU_BIRIM.Tables(0).Rows.Count > 0 Then
            Ent.COMBO_DOLDUR(Combo_Birim, SORGU_BIRIM, "BIRIM", True, False)
        End If
        Combo_Birim.SelectedIndex = 0

        SORGU_ALTBIRIM = BAGLAN_STOK()
        SORGU_ALTBIRIM = ElleFen.SorguDataSet("")
        Combo_AltBirim.Items.Clear()
        Combo_AltBirim.Items.Add("")
        If SORGU_ALTBIRIM.Tables(0).Rows.Count > 0 Then
            ' The sub-unit combo is filled from the same "BIRIM" column as the unit combo.
            Ent.COMBO_DOLDUR(Combo_AltBirim, SORGU_ALTBIRIM, "BIRIM", True, False)
        End If
        Combo_AltBirim.SelectedIndex = 0

        ' Three fixed status items are added. Combo_Filtre gets no items here, so it needs items
        ' from the designer for SelectedIndex = 0 to succeed.
        Combo_Durum.Items.Clear()
        Combo_Durum.Items.Add("")
        Combo_Durum.Items.Add("")
        Combo_Durum.Items.Add("")
        Combo_Durum.SelectedIndex = 0
        Combo_Filtre.SelectedIndex = 0

    End Sub
    Private Sub Button_Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        ' A source value other than these three leaves the form visible.
        Select Case AKTIF_STOK_ARAMA
            Case STOK_ARAMA_KAYNAGI.Manuel
                Me.Visible = False
            Case STOK_ARAMA_KAYNAGI.Fatura
                Me.Visible = False
            Case STOK_ARAMA_KAYNAGI.Siparis
                Me.Visible = False
        End Select

    End Sub
    Private Sub Button_Ara_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Ara.Click

        ' Both values start empty and are overwritten only when a branch below matches.
        Dim DURUM As String = String.Empty
        Dim FILTRE As String = String.Empty
        If Combo_Durum.Text = "" Then
            DURUM = ""
        End If
        If Combo_Durum.Text = "" Then
            DURUM = ""
        End If
        ' Items 1 to 3 are read by index, so Combo_Filtre must hold at least four items or
        ' Items(3) throws.
        If Combo_Filtre.Text = Combo_Filtre.Items(1) Then
            FILTRE = ""
        End If
        If Combo_Filtre.Text = Combo_Filtre.Items(2) Then
            FILTRE = ""
        End If
        If Combo_Filtre.Text = Combo_Filtre.Items(3) Then
            FILTRE = ""
        End If
        ' The inputs are saved before querying, so the next Load can restore them.
        SAVE_FORMDATA(Me, True)
        Dim SORGU As DataSet = BAGLAN_STOK()
        ' Arguments are positional and must follow the order of the query method's parameters.
        SORGU = ElleFen.SelectionLoader.dpb.STOK_KARTLARI_DETAYLI_QUERY(Text_Kodu.Text, Text_Barkodu.Text, Text_StokAdi.Text, Combo_Grup.Text, Combo_Tur.Text, Combo_Birim.Text, Combo_AltBirim.Text, Combo_Ara_Grup.Text, Combo_Alt_Grup.Text, FILTRE, DURUM)
        ' For the manual source, the Case below repeats this assignment.
        If AKTIF_STOK_ARAMA = STOK_ARAMA_KAYNAGI.Manuel Then STOK_DETAYLI_LISTE.MANUEL_STOK_RAPOR_STR = SORGU
        Select Case AKTIF_STOK_ARAMA
            Case STOK_ARAMA_KAYNAGI.Manuel
                STOK_DETAYLI_LISTE.MANUEL_STOK_RAPOR_STR = SORGU
                Me.Visible = False
            Case STOK_ARAMA_KAYNAGI.Fatura
                STOK_DETAYLI_LISTE.FATURA_STOK_RAPOR_STR = SORGU
                Me.Visible = False
            Case STOK_ARAMA_KAYNAGI.Siparis
                STOK_DETAYLI_LISTE.SIPARIS_STOK_RAPOR_STR = SORGU
                Me.Visible = False
        End Select
        ' Runs after the Select for every source, including one that no Case handles.
        SAVE_FORMDATA(STOK_DETAYLI_LISTE, False)
    End Sub
    Private Sub PANEL_TANIMLAR_BAR_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PANEL_TANIMLAR_BAR.Paint

    End Sub
End Class
End Namespace
