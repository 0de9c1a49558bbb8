' Event handlers for the RAPOR_CARI_HAREKETLER form. Each handler does its work through ElleFen
' helper calls and integer constants from IconSet.SplitMenu. The two record handlers share one
' path. Three guards check the form's selection, then a SelectionLoader.dof check branches.
' KayitVarMi picks one of two strings to build a DataSet, a value from that DataSet is tested, and
' the work is handed to XmlFileConverterConditionTable.SplitMenu. SecilenKaydiIsle also asks for
' confirmation, makes a follow-up call and catches exceptions. Temizle sets the date pickers and a
' row of controls, Yazdir builds two string lists and passes them to SelectionLoader.doq, and the
' ahq field decides whether Yazdir adds its extra entries.
Namespace TorvoRio
Partial Public Class RAPOR_CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only by Yazdir: when True, one more entry goes into basliklar and three strings into
    ''' ekler before both lists are handed on.
    ''' </summary>
    Private ahq As Boolean

    ''' <summary>
    ''' Event signature with sender e and arguments m; neither parameter is read, and every early
    ''' exit below ends the handler without showing a message.
    ''' </summary>
    Private Sub SecilenKaydiGoster(ByVal e As Object, ByVal m As System.EventArgs)
        ' First guard: a value ImageSettings derives, through DockingPaneInvoker, from the control
        ' WindowLoaderConditionTable.SplitMenu(Me) returns, is compared with a constant; equality
        ' ends the handler.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(167208) Then Exit Sub
        ' Second guard, on the object TreeNodeOptionsConditionTable.SplitMenu returns for that
        ' same control; the same chain is re-read at each use below rather than kept in a local,
        ' so a change must be made in every copy.
        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(167212) Then Exit Sub
        ' Third guard: a value DiskManager.SplitMenu extracts with a constant goes to
        ' ConnectionInfo.SplitMenu with Nothing and a Boolean made by comparing a constant with
        ' zero; a True result ends the handler.
        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167216))), Nothing, ElleFen.IconSet.SplitMenu(167220) <> 0) Then Exit Sub
        ' If(..., 1, 0) turns the Boolean check on SelectionLoader.dof into 1 or 0 so it can be
        ' compared with the Integer constant; the matching case only shows a message.
        If If(ElleFen.ControlAttributeConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(167224) Then
            Dim mg As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(338914), CType(ElleFen.IconSet.SplitMenu(167228), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' Both branches below overwrite DS, so the object made here is never the one the later
            ' checks read.
            Dim DS As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' KayitVarMi receives a NodeService string, the value the third guard read, and
            ' another NodeService string; its answer picks which NodeService string builds the
            ' DataSet.
            If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(165602), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167232)))), ElleFen.NodeService.SplitMenu(62254)) Then
                ' Two nested LineManager calls combine a NodeService string, the selected value
                ' and an empty string, and BuilderSettings.SplitMenu produces the DataSet from the
                ' result.
                DS = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(367705), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167236)))), "")))
                ' ClientType derives a value from DS through the same DirectoryContext and
                ' FileStream chain; equality with the constant shows a message instead of the
                ' hand-off.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(167240)))) = ElleFen.IconSet.SplitMenu(167244) Then
                    Dim mg22 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(167248), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Else
                    ' Hand-off: SelectionLoader.dou, a string read from DS, a
                    ' Class_KayitGoster.MUDAHALE_TIPI cast from a constant, and a NetworkQueue
                    ' value read along the same DS path.
                    ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(167252))), ElleFen.IconSet.SplitMenu(167256)), ElleFen.NodeService.SplitMenu(61021))), CType(ElleFen.IconSet.SplitMenu(167260), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(167264))), ElleFen.IconSet.SplitMenu(167268)), ElleFen.NodeService.SplitMenu(57727))))
                End If
            Else
                ' Same flow as the KayitVarMi branch, built from a different NodeService string.
                DS = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(367997), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167272)))), "")))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(167276)))) = ElleFen.IconSet.SplitMenu(167280) Then
                    Dim mg22 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(167284), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Else
                    ' Unlike the KayitVarMi branch, an empty string is passed where that branch
                    ' passes a value read from DS; the last argument comes from DS the same way.
                    ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", CType(ElleFen.IconSet.SplitMenu(167288), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(167292))), ElleFen.IconSet.SplitMenu(167296)), ElleFen.NodeService.SplitMenu(57727))))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each date picker gets its own BitmapEditor.SplitMenu() read, so the two values come from
    ''' separate calls.
    ''' </summary>
    Private Sub Temizle(ByVal e As Object, ByVal m As System.EventArgs)
        Dim ilkTarih As System.Windows.Forms.DateTimePicker = ElleFen.FunctionCollectionConditionTable.SplitMenu(Me)
        Dim simdi As Date = ElleFen.BitmapEditor.SplitMenu()
        ' FileManager.SplitMenu converts simdi before DialogEditor.SplitMenu applies the result to
        ' ilkTarih; sonTarih gets the same treatment below.
        ElleFen.DialogEditor.SplitMenu(ilkTarih, ElleFen.FileManager.SplitMenu(simdi))
        Dim sonTarih As System.Windows.Forms.DateTimePicker = ElleFen.CommandLayoutConditionTable.SplitMenu(Me)
        simdi = ElleFen.BitmapEditor.SplitMenu()
        ElleFen.DialogEditor.SplitMenu(sonTarih, ElleFen.FileManager.SplitMenu(simdi))
        ' The Boolean passed here is built by comparing a constant with zero.
        ElleFen.OptionsQueue.SplitMenu(ElleFen.SolutionProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167300) <> 0)
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FormTableConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' Six controls follow one two-step pattern: Line.SplitMenu with a constant, then
        ' ClientEventArgs.SplitMenu with ProjectTypePartitionSettings.nextVersion; keep that pair
        ' order for any control added here.
        ElleFen.Line.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167304))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubServiceConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.LineAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167308))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.LineAttributeConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.RegistryDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167312))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.RegistryDictionaryConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.AddinDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167316))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.AddinDictionaryConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167320))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.IconContextConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(167324))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.CommandContextConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' TreeNodeDesigner.SplitMenu is applied last to this control, as it was to
        ' FormTableConditionTable's control before the pairs.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.PluginSiteConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
    End Sub

    Private Sub Yazdir(ByVal e As Object, ByVal m As System.EventArgs)
        ' Is compares references, so the handler exits only when ahi is the very object held in
        ' LineAttributePartitionSettings.nextVersion.
        If ahi Is ElleFen.LineAttributePartitionSettings.nextVersion Then Exit Sub
        ' Second exit: the same ClientType test the record handlers apply to their DataSet, here
        ' applied to ahi.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ahi), ElleFen.IconSet.SplitMenu(167328)))) = ElleFen.IconSet.SplitMenu(167332) Then Exit Sub
        ' basliklar is filled in a fixed order: a value from the main control, two OptionsTable
        ' values, then two values DirectoryStack formats with ahh and a Class1.FORMATLAMATIPI
        ' cast.
        Dim basliklar As List(Of String) = ElleFen.LineResolver.SplitMenu()
        ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)))))
        ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.DeploymentConditionTable.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.FileStackConditionTable.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ElleFen.OptionsTable.SplitMenu(ElleFen.DeviceServiceConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(167336), Class1.FORMATLAMATIPI))))
        ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ElleFen.OptionsTable.SplitMenu(ElleFen.FunctionSiteConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(167340), Class1.FORMATLAMATIPI))))
        ' ekler stays empty unless ahq is True, and it is passed to doq either way.
        Dim ekler As List(Of String) = ElleFen.LineResolver.SplitMenu()
        If ahq Then
            ' Appended after the five fixed entries, so when ahq is True this value is always
            ' sixth in basliklar.
            ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(ahh, ElleFen.OptionsTable.SplitMenu(ElleFen.ServerAttributeConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(167344), Class1.FORMATLAMATIPI))))
            ElleFen.StreamDictionary.SplitMenu(ekler, ElleFen.NodeService.SplitMenu(368289))
            ElleFen.StreamDictionary.SplitMenu(ekler, ElleFen.NodeService.SplitMenu(368328))
            ElleFen.StreamDictionary.SplitMenu(ekler, ElleFen.NodeService.SplitMenu(368343))
        End If
        ' Hands ahi, both lists, several NodeService strings and the ISLEMLER_YAZICI,
        ' CInt-converted ISLEMLER_KOPYASAYISI and ISLEMLER_YAZDIRMA_TERCIH values of
        ' SelectionLoader.dog to SelectionLoader.doq, with Nothing in the remaining positions.
        ElleFen.SelectionLoader.doq.SplitMenu(ahi, ElleFen.NodeService.SplitMenu(165602), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(368372)), basliklar, ElleFen.NodeService.SplitMenu(368437), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, ekler)
    End Sub

    Private Sub Gonderen_Ayarla(ByVal e As Object, ByVal m As System.EventArgs)
        ' Only the sender is used, so this applies to whichever object raised the event.
        Dim gonderen As Object = e
        Dim ozellikAdi As String = ElleFen.NodeService.SplitMenu(327129)
        ' argumanlar gets its size from one constant, and the slot chosen by a second constant is
        ' filled with a third before the call.
        Dim argumanlar As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(167348))
        argumanlar(ElleFen.IconSet.SplitMenu(167352)) = ElleFen.IconSet.SplitMenu(167356)
        ' ReferenceLoader.SplitMenu receives the sender, the ozellikAdi string and argumanlar; its
        ' result oge is the target of the call at the end.
        Dim oge As Object = ElleFen.ReferenceLoader.SplitMenu(gonderen, Nothing, ozellikAdi, argumanlar, Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)
        Dim ayarAdi As String = ElleFen.NodeService.SplitMenu(327146)
        Dim degerler As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(167360))
        ' The stored value is a Boolean made by comparing a constant with zero.
        degerler(ElleFen.IconSet.SplitMenu(167364)) = (ElleFen.IconSet.SplitMenu(167368) <> 0)
        ' Passes oge, the ayarAdi string and degerler, plus two Booleans each made from a
        ' constant.
        ElleFen.TextFileEventArgsConditionTable.SplitMenu(oge, Nothing, ayarAdi, degerler, Nothing, Nothing, ElleFen.IconSet.SplitMenu(167372) <> 0, ElleFen.IconSet.SplitMenu(167376) <> 0)
    End Sub

    Private Sub Grid_SutunOlayi(ByVal e As Object, ByVal m As System.Windows.Forms.DataGridViewColumnEventArgs)
        ' Only when RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN is True are SelectionLoader.doz and the
        ' main control passed on; the column arguments m are not read.
        If RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN Then ElleFen.EmulatorDesignerProjectScope.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.WindowLoaderConditionTable.SplitMenu(Me))
    End Sub

    Private Sub Grid_MouseClick(ByVal e As Object, ByVal m As System.Windows.Forms.MouseEventArgs)
        ' Branches on a value VectorStackConditionTable derives from the mouse arguments; there is
        ' no Case Else, so a value matching neither constant skips both calls.
        Select Case ElleFen.VectorStackConditionTable.SplitMenu(m)
            Case ElleFen.IconSet.SplitMenu(167380)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))

            Case ElleFen.IconSet.SplitMenu(167384)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))

        End Select
        ' Runs after the Select Case for every value of m, including one that matched no case.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167388)), ElleFen.IconSet.SplitMenu(167392) <> 0)
    End Sub

    Private Sub YeniKayit(ByVal e As Object, ByVal m As System.EventArgs)
        ' The shared ConditionScope.nextVersion is set before the call below, so code reached
        ' through ActivityTable.SplitMenu already sees the new DiskTable value.
        ElleFen.ConditionScope.nextVersion = CType(ElleFen.IconSet.SplitMenu(167396), ElleFen.ConditionScope.DiskTable)
        Dim iMsg As DialogResult
        iMsg = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    ''' <summary>
    ''' Same guards and lookup as SecilenKaydiGoster, plus a confirmation prompt, a follow-up call
    ''' and an exception handler.
    ''' </summary>
    Private Sub SecilenKaydiIsle(ByVal e As Object, ByVal m As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(167400) Then Exit Sub
        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(167404) Then Exit Sub
        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167408))), Nothing, ElleFen.IconSet.SplitMenu(167412) <> 0) Then Exit Sub
        ' Checks SelectionLoader.dof through DomainServiceConditionTable, where SecilenKaydiGoster
        ' uses ControlAttributeConditionTable.
        If If(ElleFen.DomainServiceConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(167416) Then
            Dim mg As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(338203), CType(ElleFen.IconSet.SplitMenu(167420), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' Every step from the DataSet lookup to the follow-up call sits in this Try, so an
            ' exception from any of them ends in the message below instead of propagating.
            Try
                Dim ale As DataSet = ElleFen.SymbolScope.SplitMenu()
                If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(165602), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167424)))), ElleFen.NodeService.SplitMenu(62254)) Then
                    ale = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(338278), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167428)))), "")))
                    ' Same DataSet test as in SecilenKaydiGoster; here the match also needs an
                    ' explicit Exit Sub, because more steps follow in this branch.
                    If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ale), ElleFen.IconSet.SplitMenu(167432)))) = ElleFen.IconSet.SplitMenu(167436) Then
                        Dim mg As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(167440), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Exit Sub
                    End If
                    ' The PartitionTable.SplitMenu answer is converted with CInt and compared with
                    ' a constant; a match ends the method before the hand-off and the follow-up
                    ' call run.
                    If CInt(ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), CType(ElleFen.IconSet.SplitMenu(167444), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))) = ElleFen.IconSet.SplitMenu(167448) Then Exit Sub
                    ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ale), ElleFen.IconSet.SplitMenu(167452))), ElleFen.IconSet.SplitMenu(167456)), ElleFen.NodeService.SplitMenu(61021))), CType(ElleFen.IconSet.SplitMenu(167460), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ale), ElleFen.IconSet.SplitMenu(167464))), ElleFen.IconSet.SplitMenu(167468)), ElleFen.NodeService.SplitMenu(57727))))
                    ' Reached only if the hand-off returned without an exception;
                    ' AssemblySettings.SplitMenu receives the control
                    ' ResourceCollectionConditionTable returns.
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceCollectionConditionTable.SplitMenu(Me))
                Else
                    ale = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(338596), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(167472)))), "")))
                    If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ale), ElleFen.IconSet.SplitMenu(167476)))) = ElleFen.IconSet.SplitMenu(167480) Then
                        Dim mg As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(167484), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Exit Sub
                    End If
                    If CInt(ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), CType(ElleFen.IconSet.SplitMenu(167488), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))) = ElleFen.IconSet.SplitMenu(167492) Then Exit Sub
                    ' Same as the KayitVarMi branch, except an empty string replaces the value
                    ' read from the DataSet.
                    ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", CType(ElleFen.IconSet.SplitMenu(167496), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ale), ElleFen.IconSet.SplitMenu(167500))), ElleFen.IconSet.SplitMenu(167504)), ElleFen.NodeService.SplitMenu(57727))))
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceCollectionConditionTable.SplitMenu(Me))
                End If
            Catch ex As Exception
                ' Only the exception message is shown, in Critical style; the method then ends
                ' normally.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

End Class
End Namespace
