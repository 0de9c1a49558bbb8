' Lists expense definitions in a grid and routes toolbar actions on the selected one. Load applies
' theme and saved settings, then GIDER_TANIMLAR_ARA fills a DataSet from a fixed query and hands
' it to GIDER_TANIMLAR_LISTESI_YUKLE, which rebuilds the grid rows. The add, show, delete and
' payment handlers each check a permission flag on ElleFen.SelectionLoader.dof first and only show
' a message when it is False. Show and delete take the first selected cell's value as the record
' id, and delete reloads the list through the same search path.
Imports FastReport
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports FastReport.Utils
Namespace TorvoRio
Public Class GIDER_TANIMLAR
    ''' <summary>
    ''' Holds the last DataSet passed to GIDER_TANIMLAR_LISTESI_YUKLE; only that method reads it.
    ''' </summary>
    Dim GIDER_DS As DataSet
    Dim VtYapisiDegisken As New Class1
    Dim FRK As New Cls_Giderler
    Private Sub GIDER_TANIMLAR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stores grid and form settings on close, the counterpart of the FORM_ACILIRKEN calls in
        ' Load.
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, DGV_GIDER)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Rows are cleared before the empty check, so an empty result leaves an empty grid. Each data
    ''' row becomes one grid row of eight cells in fixed order, and the first cell is the key that
    ''' show and delete read back.
    ''' </summary>
    Sub GIDER_TANIMLAR_LISTESI_YUKLE(DS As DataSet)
        GIDER_DS = DS
        Application.DoEvents()

        With DGV_GIDER
            .Rows.Clear()
        End With


        If GIDER_DS.Tables(0).Rows.Count = 0 Then Exit Sub
        ' These three texts are declared outside the loop, so a row whose flag matches none of the
        ' tested values (for example 3) keeps the previous row's text; on the first row it stays
        ' empty.
        Dim CARI_BILGISI As String = ""
        Dim SON_ODENEN_TARIHI As String = ""
        Dim SON_TAHSIL_TARIHI As String = ""
        For I As Integer = 0 To GIDER_DS.Tables(0).Rows.Count - 1
            Dim Row As DataRow = GIDER_DS.Tables(0).Rows(I)
            ' The flag is read as text and converted with CInt, which throws on a DBNull or empty
            ' value; 2 and 1 pick between two labels.
            If CInt(Row.Item(ElleFen.NodeService.SplitMenu(68602)).ToString()) = 2 Then CARI_BILGISI = ElleFen.NodeService.SplitMenu(345921)
            If CInt(Row.Item(ElleFen.NodeService.SplitMenu(68602)).ToString()) = 1 Then CARI_BILGISI = ElleFen.NodeService.SplitMenu(345932)
            ' Both date-state columns map 0 and 1 to the same pair of labels.
            If CInt(Row.Item(ElleFen.NodeService.SplitMenu(68470)).ToString()) = 0 Then SON_ODENEN_TARIHI = ElleFen.NodeService.SplitMenu(345958)
            If CInt(Row.Item(ElleFen.NodeService.SplitMenu(68470)).ToString()) = 1 Then SON_ODENEN_TARIHI = ElleFen.NodeService.SplitMenu(345949)
            If CInt(Row.Item(ElleFen.NodeService.SplitMenu(68489)).ToString()) = 0 Then SON_TAHSIL_TARIHI = ElleFen.NodeService.SplitMenu(345958)
            If CInt(Row.Item(ElleFen.NodeService.SplitMenu(68489)).ToString()) = 1 Then SON_TAHSIL_TARIHI = ElleFen.NodeService.SplitMenu(345949)
            With DGV_GIDER
                .Rows.Add(
              Row.Item(ElleFen.NodeService.SplitMenu(35295)),
              Row.Item(ElleFen.NodeService.SplitMenu(67407)),
              Row.Item(ElleFen.NodeService.SplitMenu(65367)),
              CARI_BILGISI,
              Row.Item(ElleFen.NodeService.SplitMenu(68512)),
              SON_ODENEN_TARIHI,
              SON_TAHSIL_TARIHI,
              VtYapisiDegisken.FORMATLA(CStr(Row.Item(ElleFen.NodeService.SplitMenu(68644))), Class1.FORMATLAMATIPI.Para))
            End With
            Row = Nothing
        Next

        With DGV_GIDER
            ' No row starts selected, so show and delete exit early until the user picks a cell.
            .ClearSelection()
        End With

    End Sub
    ''' <summary>
    ''' Reloads from a fixed query; it runs on load and after a delete, whether it succeeded or
    ''' failed.
    ''' </summary>
    Sub GIDER_TANIMLAR_ARA()
        Dim DS As New DataSet

        DS = VtYapisiDegisken.DATASET_DOLDUR(ElleFen.NodeService.SplitMenu(354730))

        GIDER_TANIMLAR_LISTESI_YUKLE(DS)
    End Sub

    Private Sub GIDER_TANIMLAR_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Keys are compared with codes fetched from IconSet.SplitMenu; PerformClick is used so the
        ' permission checks inside each handler still apply.
        If e.KeyCode = CType(ElleFen.IconSet.SplitMenu(148252), Keys) Then
            BTN_EKLE.PerformClick()
        End If

        If e.KeyCode = CType(ElleFen.IconSet.SplitMenu(148256), Keys) Then
            BTN_GOSTER.PerformClick()
        End If

        If e.KeyCode = CType(ElleFen.IconSet.SplitMenu(148260), Keys) Then
            BTN_SIL.PerformClick()
        End If

        If e.KeyCode = CType(ElleFen.IconSet.SplitMenu(148264), Keys) Then
            Button_OdemeYap.PerformClick()
        End If

        If e.KeyCode = CType(ElleFen.IconSet.SplitMenu(148268), Keys) Then
            Me.Dispose(True)
        End If

    End Sub

    Private Sub GIDER_TANIMLAR_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The theme flag is true when the fetched value is nonzero.
        FORM_TEMA_UYGULA(Me, ElleFen.IconSet.SplitMenu(148276) <> 0)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN(Me, DGV_GIDER)
        ElleFen.SelectionLoader.dor.FORM_ACILIRKEN_AYARLAR(Me)
        ElleFen.SelectionLoader.dor.GRID_AYARLA(DGV_GIDER)
        ' The list is loaded last, after the grid settings are applied.
        GIDER_TANIMLAR_ARA()

    End Sub

    Private Sub BTN_EKLE_Click(sender As Object, e As EventArgs) Handles BTN_EKLE.Click
        If ElleFen.SelectionLoader.dof.GIDERLER_EKLEME = False Then
            Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(354813), CType(ElleFen.IconSet.SplitMenu(148284), MsgBoxStyle))
            Exit Sub
        End If

        ' Opened modally; the list is not reloaded when the dialog closes.
        GIDER_GOSTER.ShowDialog()

    End Sub

    Private Sub BTN_GOSTER_Click(sender As Object, e As EventArgs) Handles BTN_GOSTER.Click
        ' These guards stop the CLng conversion below from running on an empty grid or an empty
        ' cell.
        If DGV_GIDER.Rows.Count = 0 Then Exit Sub
        If DGV_GIDER.SelectedCells.Count = 0 Then Exit Sub
        If DGV_GIDER.SelectedCells(0).Value = Nothing Then Exit Sub

        If ElleFen.SelectionLoader.dof.GIDERLER_GORME = False Then
            Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(354876), CType(ElleFen.IconSet.SplitMenu(148308), MsgBoxStyle))
            Exit Sub
        End If

        ' The first selected cell's value is converted with CLng and used as the record id.
        FRK.GIDER_GORUNTULE(CLng(DGV_GIDER.SelectedCells(0).Value), True, False)

    End Sub

    Private Sub BTN_SIL_Click(sender As Object, e As EventArgs) Handles BTN_SIL.Click
        If DGV_GIDER.Rows.Count = 0 Then Exit Sub
        If DGV_GIDER.SelectedCells.Count = 0 Then Exit Sub
        If DGV_GIDER.SelectedCells(0).Value = Nothing Then Exit Sub

        If ElleFen.SelectionLoader.dof.GIDERLER_SILME = False Then
            Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(354941), CType(ElleFen.IconSet.SplitMenu(148344), MsgBoxStyle))
            Exit Sub
        End If

        Dim DS As New DataSet

        ' The query text is built by joining the id and CALISMA_YILI between fetched text pieces.
        ' If this first lookup returns rows, deletion is refused with a message.
        DS = VtYapisiDegisken.DATASET_DOLDUR(ElleFen.NodeService.SplitMenu(355012) & CLng(DGV_GIDER.SelectedCells(0).Value) & ElleFen.NodeService.SplitMenu(355276) & CALISMA_YILI & ElleFen.NodeService.SplitMenu(2067))

        If DS.Tables(0).Rows.Count = 0 Then
            ' When the first lookup is empty, a second lookup runs; if it finds rows, the user is
            ' asked, and the answer matching the fetched result value cancels.
            DS = VtYapisiDegisken.DATASET_DOLDUR(ElleFen.NodeService.SplitMenu(355311) & CLng(DGV_GIDER.SelectedCells(0).Value) & ElleFen.NodeService.SplitMenu(355276) & CALISMA_YILI & ElleFen.NodeService.SplitMenu(2067))
            If DS.Tables(0).Rows.Count <> 0 Then
                If MsgBox(ElleFen.NodeService.SplitMenu(355567), CType(ElleFen.IconSet.SplitMenu(148372), MsgBoxStyle)) = CType(ElleFen.IconSet.SplitMenu(148376), MsgBoxResult) Then Exit Sub
            End If
        Else
            Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(355678), CType(ElleFen.IconSet.SplitMenu(148380), MsgBoxStyle))
            Exit Sub
        End If

        ' A final confirmation is needed before anything is removed.
        If MsgBox(ElleFen.NodeService.SplitMenu(355773), CType(ElleFen.IconSet.SplitMenu(148384), MsgBoxStyle)) = CType(ElleFen.IconSet.SplitMenu(148388), MsgBoxResult) Then
            Try
                ' Order: fetch the number to log, write the log entry, delete the card, then its
                ' warnings, then its movement.
                SILINEN_KAYIT = ElleFen.SelectionLoader.SonNumaraGetir(CLng(DGV_GIDER.SelectedCells(0).Value), ElleFen.NodeService.SplitMenu(4257), ElleFen.NodeService.SplitMenu(165206))
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(355854), ElleFen.NodeService.SplitMenu(66610), Class_KayitGoster.ISLEM_BILGI_ID.GIDERLER___Gider_Karti_EKle, IslemTuru.Silme, SILINEN_KAYIT, Nothing, "")
                ElleFen.SelectionLoader.dop.GIDER_KARTI_SIL(CLng(DGV_GIDER.SelectedCells(0).Value), ElleFen.NodeService.SplitMenu(35295))
                ElleFen.SelectionLoader.dop.GIDER_UYARI_SIL(CLng(DGV_GIDER.SelectedCells(0).Value), ElleFen.NodeService.SplitMenu(35295))
                ' The second lookup is run again, and only the first returned row's movement id is
                ' deleted; any further rows are left.
                DS = VtYapisiDegisken.DATASET_DOLDUR(ElleFen.NodeService.SplitMenu(355311) & CLng(DGV_GIDER.SelectedCells(0).Value) & ElleFen.NodeService.SplitMenu(355276) & CALISMA_YILI & ElleFen.NodeService.SplitMenu(2067))
                If DS.Tables(0).Rows.Count <> 0 Then
                    Dim HAREKET_ID As Long = CLng(DS.Tables(0).Rows(0).Item(ElleFen.NodeService.SplitMenu(66475)))
                    ElleFen.SelectionLoader.dop.GIDER_HAREKET_SIL(HAREKET_ID, ElleFen.NodeService.SplitMenu(66475))
                End If
                GIDER_TANIMLAR_ARA()
                Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(134569), CType(ElleFen.IconSet.SplitMenu(148432), MsgBoxStyle))
                ANA_EKRAN_YENILE()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                GIDER_TANIMLAR_ARA()
                Exit Sub
            End Try
        End If

    End Sub

    Private Sub Button_OdemeYap_Click(sender As Object, e As EventArgs) Handles Button_OdemeYap.Click
        If DGV_GIDER.SelectedCells.Count = 0 Then Exit Sub
        ' The position is relative to the button: x = button width − menu width, y = −menu height.
        ' For a 100×30 button and a 150×60 menu this gives (−50, −60), so the menu opens
        ' right-aligned directly above the button.
        Me.ContextMenuStrip3.Show(Button_OdemeYap, New Point(Button_OdemeYap.Width - ContextMenuStrip3.Width, Button_OdemeYap.Height - ContextMenuStrip3.Height - Button_OdemeYap.Height))
    End Sub


    Private Sub MenuButton_Kasa_Tahsilat_Odeme_Click(sender As Object, e As EventArgs) Handles MenuButton_Kasa_Tahsilat_Odeme.Click
        If ElleFen.SelectionLoader.dof.GIDERLER_ISLEM = False Then
            Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(347133), CType(ElleFen.IconSet.SplitMenu(148444), MsgBoxStyle))
            Exit Sub
        End If

        ' Works on the form's default instance. Setting the local to Nothing leaves that instance
        ' alive, so the label text is still there when ShowDialog is called on it.
        Dim KasaForm As GIDERLER_HAREKET_EKLE = GIDERLER_HAREKET_EKLE
        KasaForm.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.GIDERLER___Gider_Odemesi_Kasadan)

        ' cal and cak must be set before ShowDialog. Besides the operation id, the fetched byte is
        ' the only thing that differs from the bank handler.
        ElleFen.PartitionType.cal = ElleFen.PartitionType.TemplateConverter.nextVersion
        ElleFen.PartitionType.cak = CByte(ElleFen.IconSet.SplitMenu(148456))
        KasaForm = Nothing
        GIDERLER_HAREKET_EKLE.ShowDialog()
    End Sub

    Private Sub MenuButton_Banka_Tahsilat_Odeme_Click(sender As Object, e As EventArgs) Handles MenuButton_Banka_Tahsilat_Odeme.Click
        If ElleFen.SelectionLoader.dof.GIDERLER_ISLEM = False Then
            Dim result As MsgBoxResult = MsgBox(ElleFen.NodeService.SplitMenu(347133), CType(ElleFen.IconSet.SplitMenu(148464), MsgBoxStyle))
            Exit Sub
        End If

        Dim KasaForm As GIDERLER_HAREKET_EKLE = GIDERLER_HAREKET_EKLE
        ' Same flow as the cash handler, with the bank payment operation name.
        KasaForm.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.GIDERLER___Gider_Odemesi_Bankadan)

        ElleFen.PartitionType.cal = ElleFen.PartitionType.TemplateConverter.nextVersion
        ElleFen.PartitionType.cak = CByte(ElleFen.IconSet.SplitMenu(148476))
        KasaForm = Nothing
        GIDERLER_HAREKET_EKLE.ShowDialog()
    End Sub

    Private Sub DGV_GIDER_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_GIDER.CellContentClick

    End Sub

    Private Sub DGV_GIDER_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV_GIDER.MouseClick
        Select Case e.Button
            Case MouseButtons.Right
                ' Right and left clicks pass different fetched texts to
                ' ServerStackConditionTable.SplitMenu; other buttons only reach the line below.
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))

            Case MouseButtons.Left
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select

        ' The grid child control picked by the fetched key gets Enabled set from whether a fetched
        ' value is nonzero, after every mouse click.
        DGV_GIDER.Controls(ElleFen.IconSet.SplitMenu(148488)).Enabled = ElleFen.IconSet.SplitMenu(148492) <> 0
    End Sub
End Class
End Namespace
