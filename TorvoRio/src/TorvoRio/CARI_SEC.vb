Imports ElleFen
Namespace TorvoRio
Public Class CARI_SEC
    ''' <summary>
    ''' Formatter instance shared by the list loader, which formats the foreign-currency balance
    ''' column, and by the numeric search, which passes the input through SAYI_DUZELT.
    ''' </summary>
    Private clk As New Class1
    Sub New()
        MyBase.New()

        InitializeComponent()
        ' The grid's Enter event is attached here rather than with Handles, and only after
        ' InitializeComponent has created DGV_CARI.
        AddHandler DGV_CARI.Enter, AddressOf DGV_CARI_Enter
    End Sub

    ''' <summary>
    ''' Fills the grid from the first table of DS, one grid row per record, in the column order
    ''' C_ID, C_KODU, C_ADI, C_YETKILI, C_BAKIYE, then the formatted C_BAKIYE_DOVIZ. Because of that
    ''' order, grid column 0 carries the customer ID that the selection and double-click handlers
    ''' read. Indexing Tables(0) throws if DS holds no table.
    ''' </summary>
    Public Sub CARI_SEC_LISTESI_YUKLE(ByVal DS As DataSet)

        ' Clearing first makes every call replace the list rather than append to it. For example,
        ' with 3 rows shown and a new result of 2 records, the grid ends with 2 rows.
        DGV_CARI.Rows.Clear()
        If DS.Tables(0).Rows.Count = 0 Then

            DGV_CARI.Rows.Clear()
            Exit Sub
        Else

            ' CDbl needs a numeric value in C_BAKIYE_DOVIZ. A DBNull there raises an exception
            ' partway through the loop, leaving the rows added so far in the grid.
            For i As Integer = 0 To DS.Tables(0).Rows.Count - 1 Step +1
                With DGV_CARI
                    .Rows.Add(DS.Tables(0).Rows(i)("C_ID"), _
                              DS.Tables(0).Rows(i)("C_KODU"), _
                              DS.Tables(0).Rows(i)("C_ADI"), _
                              DS.Tables(0).Rows(i)("C_YETKILI"), _
                              DS.Tables(0).Rows(i)("C_BAKIYE"), _
                              clk.FORMATLA(CDbl(DS.Tables(0).Rows(i)("C_BAKIYE_DOVIZ")), Class1.FORMATLAMATIPI.PARA))
                End With
            Next i

            ' Focus moves to the grid only when rows were loaded. Leaving TEXT1 this way runs
            ' TEXT1_Leave, which makes Button_Sec the AcceptButton, so Enter then picks the
            ' highlighted row.
            DGV_CARI.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Cancel hides rather than closes, so the instance reached through My.Forms keeps its list and
    ''' search text for the next opening.
    ''' </summary>
    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
    End Sub


    ''' <summary>
    ''' Grid layout and form settings are saved before hiding. Since e.Cancel is never set, the
    ''' close itself still goes ahead.
    ''' </summary>
    Private Sub CARI_SEC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MODUL_GENEL.GRID_AYAR.KAYDET(Me, DGV_CARI)
        MODUL_GENEL.GRID_AYAR.FORM_KAYDET(Me)
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Each shortcut goes through PerformClick, so keys and buttons share one handler. While a
    ''' child control has focus, the form's KeyDown fires only if KeyPreview is on.
    ''' </summary>
    Private Sub CARI_SEC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Or e.KeyCode = Keys.F3 Then
            BTN_SORGULA.PerformClick()
        End If

        If e.KeyCode = Keys.F4 Then
            Button_DetayliAra.PerformClick()
        End If

        ' The comparisons bind before And, and And before Or, so this reads as F2 alone, or
        ' Control held together with S.
        If e.KeyCode = Keys.F2 Or e.Control And e.KeyCode = Keys.S Then
            Button_Sec.PerformClick()
        End If

        ' Escape only hides the form. Unlike closing the window, it does not save grid or form
        ' settings.
        If e.KeyCode = Keys.Escape Then
            Me.Visible = False
        End If
    End Sub
    Private Sub DGV_DETAY_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_CARI.CellClick

    End Sub

    ''' <summary>
    ''' A double-click reuses Button_Sec_Click. It does nothing when the grid is empty or the
    ''' current row's first cell holds no value.
    ''' </summary>
    Private Sub DGV_CARI_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_CARI.CellDoubleClick
        If DGV_CARI.Rows.Count = 0 Then
        Else
            If DGV_CARI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            Button_Sec.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The emptiness test uses the trimmed text, but the string embedded in the query is the
    ''' untrimmed TEXT1.Text with quotes doubled and upper-cased. Blank input loads the list through
    ''' a single fixed query and skips the SelectAll below.
    ''' </summary>
    Private Sub BTN_SORGULA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_SORGULA.Click
        Dim ARANAN As String = Trim(TEXT1.Text)
        Dim DS As DataSet = New DataSet
        If Len(Trim(TEXT1.Text)) = 0 Then
            DS = ElleFen.SorguDataSet("")
            Me.CARI_SEC_LISTESI_YUKLE(DS)
        Else
            ' Doubling single quotes keeps an apostrophe inside the SQL string literal. For
            ' example, o'neil becomes o''neil, and after UCase it is O''NEIL.
            Dim GUVENLI As String = TEXT1.Text.Replace("'", "''")
            ' For numeric input, the same text is embedded both as typed and, at some positions,
            ' as converted by clk.SAYI_DUZELT. Non-numeric input uses only the upper-cased form.
            If IsNumeric(TEXT1.Text) Then
                DS = New DataSet
                DS = ElleFen.SorguDataSet("" & UCase(GUVENLI) & "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & clk.SAYI_DUZELT(UCase(GUVENLI)) & "" & clk.SAYI_DUZELT(UCase(GUVENLI)) & _
                                "" & clk.SAYI_DUZELT(UCase(GUVENLI)) & "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & clk.SAYI_DUZELT(UCase(GUVENLI)) & "")
            Else
                DS = New DataSet
                DS = ElleFen.SorguDataSet("" & UCase(GUVENLI) & "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & "" & UCase(GUVENLI) & _
                                "" & UCase(GUVENLI) & "")
            End If
            ' Selecting the search text lets the next typed query overwrite it at once.
            TEXT1.SelectAll()
            Me.CARI_SEC_LISTESI_YUKLE(DS)
        End If
    End Sub


    ''' <summary>
    ''' Hands the highlighted customer's ID, taken from grid column 0, to whichever form opened this
    ''' picker, as chosen by SECIM_DEGISKENLERI.CARI_SEC_ACAN, and then hides. Each target combo
    ''' gets a freshly queried table as DataSource before its SelectedValue is set.
    ''' </summary>
    Private Sub Button_Sec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sec.Click
        If DGV_CARI.RowCount = 0 Then
            Exit Sub
        End If

        If DGV_CARI.CurrentRow.Index = -1 Then Exit Sub
        If DGV_CARI.CurrentRow.Cells(0).Value = 0 Then Exit Sub

        ' Both current selections on CARI_HAREKET_EKLE are read before any rebinding, because
        ' replacing a DataSource below resets the selection. An empty selection converts to 0
        ' through CLng. These reads run for every opener type.
        Dim BORCLU_ID As Long = CLng(My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.SelectedValue)
        Dim ALACAKLI_ID As Long = CLng(My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.SelectedValue)
        Dim DS As DataSet = New DataSet
        DS = ElleFen.SorguDataSet("")
        Dim DS2 As DataSet = New DataSet
        DS2 = ElleFen.SorguDataSet("")
        ' If the lookup returns no rows, nothing is handed over and the picker stays visible.
        If DS.Tables(0).Rows.Count = 0 Then Exit Sub

        ' An opener type without a matching Case falls through to hiding the form without passing
        ' any value.
        Select Case SECIM_DEGISKENLERI.CARI_SEC_ACAN
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.CARI_EKSTRE
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.DataSource = DS.Tables(0)
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SATIS_FATURASI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.CARI_VIRMAN
                ' Setting DataSource to Nothing first forces a full rebind. DS2 is kept as a
                ' separate table so the two combos do not share one binding position, which would
                ' make picking in one combo move the other.
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DataSource = Nothing
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DataSource = DS.Tables(0)
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DisplayMember = "C_ADI"
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.ValueMember = "C_ID"
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DataSource = Nothing
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DataSource = DS2.Tables(0)
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DisplayMember = "C_ADI"
                My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.ValueMember = "C_ID"
                ' aip decides which side receives the picked customer. With 1 it goes into
                ' Combo_Cari1 and Combo_Cari2 is restored to its earlier ALACAKLI_ID; with 2 the
                ' roles swap. Any other value leaves both combos at their rebound defaults.
                If My.Forms.CARI_HAREKET_EKLE.aip = 1 Then
                    My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
                    My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.SelectedValue = ALACAKLI_ID
                ElseIf My.Forms.CARI_HAREKET_EKLE.aip = 2 Then
                    My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
                    My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.SelectedValue = BORCLU_ID
                End If
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.ALIS_FATURASI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.ALIS_IRSALIYESI
                My.Forms.IRSALIYE_EKLE.COMBO_CARI.DataSource = DS.Tables(0)
                My.Forms.IRSALIYE_EKLE.COMBO_CARI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SATIS_IRSALIYESI
                My.Forms.IRSALIYE_EKLE.COMBO_CARI.DataSource = DS.Tables(0)
                My.Forms.IRSALIYE_EKLE.COMBO_CARI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            ' Both collection and payment openers target the same combo on KASA_HAREKET_EKLE.
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.KASA_TAHSILAT, SECIM_DEGISKENLERI.CARI_SEC_TIPI.KASA_ODEME
                My.Forms.KASA_HAREKET_EKLE.Combo_Cari.DataSource = DS.Tables(0)
                My.Forms.KASA_HAREKET_EKLE.Combo_Cari.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SATIS_SIPARISI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.ALIS_SIPARISI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SATIS_TEKLIFI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.CEK_GIRIS
                My.Forms.CEK_SENET_EKLE.COMBO_CARI.DataSource = DS.Tables(0)
                My.Forms.CEK_SENET_EKLE.COMBO_CARI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SENET_GIRIS
                My.Forms.CEK_SENET_EKLE.COMBO_CARI.DataSource = DS.Tables(0)
                My.Forms.CEK_SENET_EKLE.COMBO_CARI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.BANKA_HAREKETI
                My.Forms.BANKA_HAREKET_EKLE.Combo_Cari.DataSource = DS.Tables(0)
                My.Forms.BANKA_HAREKET_EKLE.Combo_Cari.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.CARI_HAREKET_RAPORU
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.DataSource = DS.Tables(0)
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SATIS_IADE_FATURASI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.ALIS_IADE_FATURASI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.PERAKENDE_SATIS
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.CARI_MUTABAKAT
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.DataSource = DS.Tables(0)
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.CARI_YASLANDIRMA
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.DataSource = DS.Tables(0)
                My.Forms.RAPOR_CARI_HAREKETLER.Combo_Cari.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.TAKSITLI_SATIS
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
            Case SECIM_DEGISKENLERI.CARI_SEC_TIPI.SERVIS_KAYDI
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.DataSource = DS.Tables(0)
                My.Forms.Fatura_Ekle.COMBO_CARIKARTI.SelectedValue = DGV_CARI.CurrentRow.Cells(0).Value
        End Select
        ' Hiding instead of closing keeps this instance and its loaded list for reuse.
        Me.Visible = False
    End Sub


    ''' <summary>
    ''' Prepares the form and theme, restores the grid layout and form settings stored by
    ''' FormClosing, formats the grid, and then runs the search. The Shown event is raised only the
    ''' first time a form is displayed, so later reshowing after Visible = False skips all of this.
    ''' </summary>
    Private Sub CARI_SEC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        MODUL_GENEL.FORM_AYAR.HAZIRLA(Me, True, BTN_SORGULA, Button_Vazgec)
        MODUL_GENEL.FORM_TEMASI(Me, True)
        MODUL_GENEL.GRID_AYAR.YUKLE(Me, DGV_CARI)
        MODUL_GENEL.GRID_AYAR.FORM_YUKLE(Me)
        MODUL_GENEL.GRID_AYAR.BICIMLE(DGV_CARI)
        BTN_SORGULA.PerformClick()
    End Sub

    ''' <summary>
    ''' DETAYLI_ARA_ACAN is set before the modal dialog opens, so CARI_DETAYLI_ARA can tell it was
    ''' started from this picker.
    ''' </summary>
    Private Sub Button_DetayliAra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DetayliAra.Click
        SECIM_DEGISKENLERI.DETAYLI_ARA_ACAN = SECIM_DEGISKENLERI.DETAYLI_ARA_TIPI.CARI_SEC
        Dim SONUC As DialogResult = My.Forms.CARI_DETAYLI_ARA.ShowDialog()
    End Sub

    ''' <summary>
    ''' While the text box has focus, Enter runs the search instead of the selection.
    ''' </summary>
    Private Sub TEXT1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT1.Enter
        Me.AcceptButton = BTN_SORGULA
    End Sub

    ''' <summary>
    ''' Once focus leaves the text box, Enter selects the highlighted customer again.
    ''' </summary>
    Private Sub TEXT1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT1.Leave
        Me.AcceptButton = Button_Sec
    End Sub

    Private Sub TEXT1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT1.TextChanged

    End Sub

    ''' <summary>
    ''' Both mouse buttons write the same status text. Controls(1) requires the grid to hold at
    ''' least two child controls.
    ''' </summary>
    Private Sub DGV_CARI_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGV_CARI.MouseDown
        Select Case e.Button
            Case MouseButtons.Right
                DURUM_YAZ("")
            Case MouseButtons.Left
                DURUM_YAZ("")
        End Select
        DGV_CARI.Controls(1).Visible = True
    End Sub

    ''' <summary>
    ''' Marks this picker as the opener before showing CARI_EKLE modally. The list is not reloaded
    ''' here when that dialog returns.
    ''' </summary>
    Private Sub BTN_EKLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_EKLE.Click
        SECIM_DEGISKENLERI.CARI_KART_ACAN = SECIM_DEGISKENLERI.CARI_KART_TIPI.CARI_SEC
        Dim SONUC As DialogResult = My.Forms.CARI_EKLE.ShowDialog()
    End Sub

End Class
End Namespace
