' Handlers for the stock form's menu and toolbar events, each working from the tab currently
' selected in TabControl1. AddPage and ResolveMenu pair a tab name with a checkbox: an unchecked
' box stores a tab page in SecilenTab and sets the sender's image to the delete icon, while a
' checked box clears SecilenTab and sets arrow_top. ResolveMenu also adds TreeView nodes, tagged
' with that tab page, to the BARKOD_YAZDIR form. The remaining handlers read the current row of
' STOK_HAREKETLERI_LIST. They branch on czd.VeriBoyutu and czd.EditMod, and SplitMemory writes the
' selected STOK_ID into shared Class1 fields before opening dialogs or services.
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class STOK_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The VeriBoyutu and EditMod values on this object decide which branch SplitMemory,
    ''' DisposeOptions and CleanClient take.
    ''' </summary>
    Private czd As Class1
    ''' <summary>
    ''' Passed to CariSeciliGetir and NewSupportServices in CleanClient.
    ''' </summary>
    Private czf As DataSet
    Private czg As Cls_Stok
    ''' <summary>
    ''' Written by AddPage and ResolveMenu; Nothing whenever the matching checkbox is checked, and
    ''' handed to CreateNewNode as the tab that each new node carries.
    ''' </summary>
    Dim SecilenTab As TabPage

    ''' <summary>
    ''' The five tab names compared here are distinct literals, so at most one block runs and sets
    ''' both SecilenTab and the sender's icon.
    ''' </summary>
    Private Sub AddPage(e As Object, m As EventArgs)

        ' With no selected tab there is no name to compare, so nothing changes.
        If TabControl1.SelectedTab Is Nothing = True Then Exit Sub

        If TabControl1.SelectedTab.Name = "StokGenel" Then
            If STOK_HAREKET_EKLE_CB.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_HAREKETLERI
                ' e is used late-bound, so the sender must expose an image member or this fails at
                ' run time.
                e.image = My.Resources.delete

            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokEkli" Then

            If STOK_EKSTRE_CB.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_HAREKETLERI
                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokDepo" Then

            If STOK_DEPO_DURUM_CB.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_DEPO_DURUMLARI
                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokKayit" Then

            If ANA_STOK_EKLE_CB.CheckState = CheckState.Unchecked Then
                SecilenTab = ANA_STOK_BILGILERI

                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing

                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "CariKayitlari" Then

            If cbNewNestedCari.CheckState = CheckState.Unchecked Then
                SecilenTab = tbNewNestedCati
                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike AddPage, several blocks below test the same tab, and all of them run in order, so the
    ''' last matching block decides the final SecilenTab and icon.
    ''' </summary>
    Private Sub ResolveMenu(e As Object, m As EventArgs)

        If TabControl1.SelectedTab Is Nothing = True Then Exit Sub

        ' This is the default form instance, so nodes added in one call stay there for later
        ' calls.
        Dim BA As BARKOD_YAZDIR = My.Forms.BARKOD_YAZDIR

        If TabControl1.SelectedTab.Name = "StokKayit" Then
            If cbYeniUrunEkle.CheckState = CheckState.Unchecked Then
                SecilenTab = ANA_STOK_BILGILERI
                e.image = My.Resources.delete

            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokTanimlamalari" Then

            If cbYeniPartiLotEkle.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_PARTI_LOT_TANIMI
                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing


                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokOzel" Then

            If cbStokOzellikEkle.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_OZELLIK_TANIMI
                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokFiyatlari" Then
            If cbParekendeFiyatTipiEkle.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_FIYATLARI
                ' Both nodes carry STOK_FIYATLARI as their tab because SecilenTab was set just
                ' above.
                BA.TreeView1.Nodes.Add(Class1.CreateNewNode(My.Resources.page_copy, "0259 - Peraknede Fiyat Yönetimi",, Class1.FORMATLAMATIPI.UYGULAMA, "STOK", SecilenTab, True))

                BA.TreeView1.Nodes.Add(Class1.CreateNewNode(My.Resources.page_copy, "0260 - Parakende Fiyat Listesi",, Class1.FORMATLAMATIPI.UYGULAMA, "STOK", SecilenTab, True))

                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing

                e.image = My.Resources.arrow_top
            End If
        End If

        ' This block and the next test the same tab. With both boxes unchecked, both nodes are
        ' added and SecilenTab ends as PERAKEDE_IADE_TV. If only cbParekendeIadeTV is checked, the
        ' next block resets SecilenTab to Nothing and the icon to arrow_top, even though a node
        ' was already added here.
        If TabControl1.SelectedTab.Name = STOK_FIYATLARI.Name Then
            If cbParakendeSatisTV.CheckState = CheckState.Unchecked Then
                SecilenTab = PEKENDE_SATIS_TV

                BA.TreeView1.Nodes.Add(Class1.CreateNewNode(My.Resources.page_copy, "0263 - Perakende Satış Fiyatları",, Class1.FORMATLAMATIPI.UYGULAMA, "STOK", SecilenTab, True))


                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing

                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = STOK_FIYATLARI.Name Then
            If cbParekendeIadeTV.CheckState = CheckState.Unchecked Then
                SecilenTab = PERAKEDE_IADE_TV

                BA.TreeView1.Nodes.Add(Class1.CreateNewNode(My.Resources.page_copy, "0268 - Peraknede Satış Fiyatları",, Class1.FORMATLAMATIPI.UYGULAMA, "STOK", SecilenTab, True))

                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing

                e.image = My.Resources.arrow_top
            End If
        End If

        ' Same pairing as the price blocks: the cbToptanStoklariTV block below runs after this one
        ' and overrides SecilenTab and the icon.
        If TabControl1.SelectedTab.Name = "StokDurum" Then
            If cbParekendeStoklariTV.CheckState = CheckState.Unchecked Then
                Dim NT As System.Windows.Forms.TreeNode
                SecilenTab = PARAKENDE_STOK_DURUM_TV

                ' Stock-status nodes use GRAFIK formatting, while the price nodes use UYGULAMA.
                NT = Class1.CreateNewNode(My.Resources.page_copy, "0262 - Peraknede Stok Durumu",, Class1.FORMATLAMATIPI.GRAFIK, "STOK", SecilenTab, True)
                BA.TreeView1.Nodes.Add(NT)

                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing

                e.image = My.Resources.arrow_top
            End If
        End If

        If TabControl1.SelectedTab.Name = "StokDurum" Then
            If cbToptanStoklariTV.CheckState = CheckState.Unchecked Then
                Dim NT As System.Windows.Forms.TreeNode


                SecilenTab = TOPTAN_STOKLAR_TV

                NT = Class1.CreateNewNode(My.Resources.page_copy, "0261 - Parakende Stok Durumları",, Class1.FORMATLAMATIPI.GRAFIK, "STOK", SecilenTab, True)
                BA.TreeView1.Nodes.Add(NT)

                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing

                e.image = My.Resources.arrow_top
            End If
        End If


        If TabControl1.SelectedTab.Name = "StokGrupLama" Then

            If cbYeniGrupTVEkle.CheckState = CheckState.Unchecked Then
                SecilenTab = STOK_GRUPLAMA_HAREKETLERI
                e.image = My.Resources.delete
            Else
                SecilenTab = Nothing
                e.image = My.Resources.arrow_top
            End If
        End If

    End Sub

    ''' <summary>
    ''' In Normal mode, the dialog opens only when StokSec's SplitMemory flag is False. Otherwise,
    ''' when EditMod is False, the selected ID is sent to NewSupportServices with the top-level
    ''' form.
    ''' </summary>
    Private Sub SplitMemory(e As Object, m As EventArgs)
        If TabControl1.SelectedTab Is Nothing = True Then Exit Sub
        If czd.VeriBoyutu = czd.VeriBoyutu.Normal Then

            If (StokSec().SplitMemory) = False Then
                ' The ID is stored in the shared field before the modal dialog opens.
                Class1.STOK_SECILEN_STOK_ID = GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_ID")
                StokWorker.ShowDialog()
            End If
        ElseIf czd.EditMod = False Then

            ' Both shared ID fields get the same STOK_ID from the current row.
            Class1.STOK_SECILEN_STOK_ID = GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_ID")
            Class1.STOK_HAREKET_SECILEN_STOK_ID = GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_ID")

            NewSupportServices(GetTopFormObject(Me))

            ' The result of this OK-only message is not used.
            Dim NU2 As DialogResult = MyMsgBox(My.Resources.completed, MessageBoxButtons.OK)
        End If


    End Sub

    ''' <summary>
    ''' In Normal mode with StokSec's DisposeOptions flag False, this checks the row and sender,
    ''' asks for confirmation, then opens the current row's listing in a new dock page with its grid
    ''' restyled.
    ''' </summary>
    Private Sub DisposeOptions(e As Object, m As EventArgs)
        If TabControl1.SelectedTab Is Nothing = True Then Exit Sub
        If czd.VeriBoyutu = czd.VeriBoyutu.Normal Then

            If (StokSec().DisposeOptions) = False Then
                With STOK_HAREKETLERI_LIST

                    ' An empty grid has no current row to read.
                    If .RowCount = 0 Then Exit Sub

                    ' Only a ToolStripMenuItem is handled, because its Tag selects the output
                    ' kind.
                    If GenelClass.IsType_Of(e, GetType(System.Windows.Forms.ToolStripMenuItem)) = False Then Exit Sub
                    Select Case e.tag

                        Case "EXCEL"

                        ' Only RPT sets an output source; EXCEL and any other tag set nothing
                        ' before the ID check.
                        Case "RPT"
                            GenelClass.CurrentOutput.RAPOR = STOK_HAREKETLERI_LIST.DataSource
                        Case Else


                    End Select
                    ' A STOK_ID of 0 is treated as no usable row.
                    If GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_ID") = 0 Then
                        Dim jk As MsgBoxResult = MyMsgBox(My.Resources.NoDataToProcess, MessageBoxButtons.OK)
                        Exit Sub
                    End If
                End With


                ' Answering No leaves everything unchanged.
                If MyMsgBox(My.Resources.ListWillOpenInNewPage, MessageBoxButtons.YesNo) = vbNo Then Exit Sub

                Try
                    ' The view is built from the current STOK_ID, the grid and
                    ' STOK_HAREKETLERI_LSA, and it supplies the tab name used by AddDockPage1.
                    PSSA.ParameterSourceObject = CurrentView(GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_ID"), STOK_HAREKETLERI_LIST, True, STOK_HAREKETLERI_LSA, "STOK_EKSTRE    ")
                    AddDockPage1(My.Resources.vts, 300701, GetControlMenu(e), PSSA.pgx, PSSA.ParameterSourceObject.TabName)
                    PSSA.ViewParameter.dgList.TextCellStyle = PSSA.ParameterSourceObject
                    PSSA.ViewParameter.dgList.BackgroundColor = Color.Beige

                    PSSA.ViewParameter.dgList.GridLines = GridLines.Both

                Catch ex As Exception
                    ' On failure the error is shown and the context is cleared, then execution
                    ' continues below.
                    ErrorMsg(ex)
                    Dim v = ex.Message
                    ClearContext()
                End Try

                ' These lines run after the Try whether or not it failed.
                Dim AA As MsgBoxResult = MyMsgBox(My.Resources.completed, MessageBoxButtons.OK)
                PSSA.ViewParameter.STOK.RefreshDataGridView()
                OpenExample()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only shows a please-wait message.
    ''' </summary>
    Private Sub JoinToolbox(e As Object, m As EventArgs)
        Dim yik As DialogResult = MyMsgBox(My.Resources.Pleasewait, MessageBoxButtons.OK)


    End Sub


    Private Sub SplitMenu(e As Object, m As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' In Normal mode this only reports missing rights. Otherwise it builds a description list and
    ''' passes it to NewSupportServices with the printer, copy count and print preference from
    ''' STOK_DEPO_DURUM_INFO.
    ''' </summary>
    Private Sub CleanClient(e As Object, m As EventArgs)
        If czd.VeriBoyutu = czd.VeriBoyutu.Normal Then
            Dim aik As MsgBoxResult = MyMsgBox(My.Resources.NoRightsToAccess, MessageBoxButtons.OK)
        Else
            If TabControl1.SelectedTab Is Nothing = True Then Exit Sub


            Dim descriptions As New List(Of String)


            ' The first entry comes from TABLAR1's selected tab, before the cari and stock
            ' entries.
            DescriptionAddBoxFormat(descriptions, SecilenStokGrubu(TABLAR1.SelectedTab))

            DescriptionAddBoxNode(descriptions, CariSeciliGetir(czf)("CARI_ISIM"), "Sec. Cari", Class1.FORMATLAMATIPI.UYGULAMA, "CARI_DETAY")
            ' Stock code and name come from the current row of STOK_HAREKETLERI_LIST.
            DescriptionAddBoxNode(descriptions, GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_KODU"), "BX. STOK_KODU", Class1.FORMATLAMATIPI.UYGULAMA, "STOK")

            DescriptionAddBoxNode(descriptions, GetCurrentCellValue(STOK_HAREKETLERI_LIST, "STOK_ADI"), "STOK_ADI", Class1.FORMATLAMATIPI.UYGULAMA, "STOK")


            ' The copy count is converted with CInt.
            NewSupportServices(czf, cbStokDepoDurumuGoster.Tag, New STOK_HAREKETDepoDurum.STOK_TARAMA_LISTESI(), descriptions, STOK_DEPO_DURUM_INFO.ISLEMLER_YAZICI, CInt(STOK_DEPO_DURUM_INFO.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, STOK_DEPO_DURUM_INFO.ISLEMLER_YAZDIRMA_TERCIH)

        End If

    End Sub

    ''' <summary>
    ''' Places TABLAR1 so its right edge lines up with the grid's right edge, level with the grid's
    ''' top. For example, a grid 800 wide with TABLAR1 200 wide gives x = 600.
    ''' </summary>
    Private Sub ShowDialog(e As Object, m As EventArgs)
        ShowContext(TABLAR1, STOK_HAREKETLERI_LIST, New Point(STOK_HAREKETLERI_LIST.Width - TABLAR1.Width, STOK_HAREKETLERI_LIST.Top))
    End Sub
End Class

End Namespace
