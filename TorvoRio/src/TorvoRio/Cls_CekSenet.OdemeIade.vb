' Works on one record picked by an ID: Odeme_Iade_Et loads that record's row, picks a branch from
' one of its values, asks the user to confirm, and then hands the ID to a per-case routine. Two of
' those routines, CloneView and RemoveXmlFile, are shown here. Odeme_Iade_Et shares state with
' them through SymbolService.bzd: it stores the ID there first, and both routines read it back for
' their first query instead of taking it as a parameter. The description text reaches later steps
' only through SelectionLoader.syncObjectDisposed, which is set just before each branch's routine
' runs.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ''' <summary>
    ''' Runs a fixed sequence of calls in two halves. The first half (IslemKaydet, then the
    ''' AssistantQueue and FunctionService calls on SelectionLoader.doj) works from a DataSet loaded
    ''' by SymbolService.bzd. The second half (PluginSerializer and EditorDictionary on
    ''' SelectionLoader.doo) uses e and a DataSet loaded by m. When Odeme_Iade_Et calls this, e and
    ''' SymbolService.bzd hold the same ID, so both halves refer to one record.
    ''' </summary>
    Friend Sub CloneView(ByVal e As Long, ByVal m As Long)
        ' The default instance of the form is read here; it is only used as the source of the
        ' values extracted in the FunctionService call below.
        Dim bu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(220040), NodeService.SplitMenu(212403), IconSet.SplitMenu(71536), IconSet.SplitMenu(71540), IconSet.SplitMenu(71544), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = SymbolScope.SplitMenu()
        ' The lookup string is built from SymbolService.bzd, not from e, so the caller must
        ' already have stored the record ID there.
        Dim sirketDB As String = PageInvoker.SplitMenu(NodeService.SplitMenu(219113), DeviceResolver.SplitMenu(SymbolService.bzd))
        ' A missing result becomes an empty string, so BuilderSettings.SplitMenu always receives a
        ' String rather than Nothing.
        If sirketDB Is Nothing Then sirketDB = ""
        ds = BuilderSettings.SplitMenu(sirketDB)
        ' The final argument is a Boolean made by comparing a looked-up number with zero.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71548))), IconSet.SplitMenu(71552)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71556))), IconSet.SplitMenu(71560)), NodeService.SplitMenu(90877)))), IconSet.SplitMenu(71564) <> 0)
        '------ CARI HAREKET YAZALIM
        FunctionService.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxResolver.SplitMenu(bu)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(Activity.SplitMenu(bu)))), SelectionLoader.firstCaption, NodeService.SplitMenu(220087), AssemblyInfo.SplitMenu(ConfigProvider.SplitMenu(bu)), RegistryQueue.SplitMenu(nextVersion, OptionsTable.SplitMenu(DiskEventArgs.SplitMenu(bu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71568))), IconSet.SplitMenu(71572)), NodeService.SplitMenu(62166))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71576))), IconSet.SplitMenu(71580)), NodeService.SplitMenu(79130))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71584))), IconSet.SplitMenu(71588)), NodeService.SplitMenu(79175))))
        PluginSerializer.SplitMenu(SelectionLoader.doo, e, NodeService.SplitMenu(40773), IconSet.SplitMenu(71592))
        Dim cekSenet As DataSet = SymbolScope.SplitMenu()
        ' The second DataSet is keyed by m. Odeme_Iade_Et fills m from a column of the record it
        ' loaded, so this reads a related row rather than the record itself.
        cekSenet = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(218474), DeviceResolver.SplitMenu(m)))
        ' Uses the same SelectionLoader.doo and e as the PluginSerializer call above, but takes
        ' its row values from cekSenet instead of ds.
        EditorDictionary.SplitMenu(SelectionLoader.doo, e, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu())), FunctionInvoker.SplitMenu(IconSet.SplitMenu(71596)), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cekSenet), IconSet.SplitMenu(71600))), IconSet.SplitMenu(71604)), NodeService.SplitMenu(61679))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cekSenet), IconSet.SplitMenu(71608))), IconSet.SplitMenu(71612)), NodeService.SplitMenu(106711))), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cekSenet), IconSet.SplitMenu(71616))), IconSet.SplitMenu(71620)), NodeService.SplitMenu(215904)))))
        bu = CommandLayoutPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Runs the same steps in the same order as CloneView, including the reliance on
    ''' SymbolService.bzd for the first query; only the constant keys passed to the lookups differ.
    ''' </summary>
    Friend Sub RemoveXmlFile(ByVal e As Long, ByVal m As Long)
        Dim bu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(220118), NodeService.SplitMenu(212403), IconSet.SplitMenu(71624), IconSet.SplitMenu(71628), IconSet.SplitMenu(71632), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = SymbolScope.SplitMenu()
        ' As in CloneView, this depends on SymbolService.bzd already holding the record ID.
        Dim sirketDB As String = PageInvoker.SplitMenu(NodeService.SplitMenu(219113), DeviceResolver.SplitMenu(SymbolService.bzd))
        If sirketDB Is Nothing Then sirketDB = ""
        ds = BuilderSettings.SplitMenu(sirketDB)
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71636))), IconSet.SplitMenu(71640)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71644))), IconSet.SplitMenu(71648)), NodeService.SplitMenu(90877)))), IconSet.SplitMenu(71652) <> 0)
        '------ CARI HAREKET YAZALIM
        FunctionService.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxResolver.SplitMenu(bu)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(Activity.SplitMenu(bu)))), SelectionLoader.firstCaption, NodeService.SplitMenu(220169), AssemblyInfo.SplitMenu(ConfigProvider.SplitMenu(bu)), RegistryQueue.SplitMenu(nextVersion, OptionsTable.SplitMenu(DiskEventArgs.SplitMenu(bu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71656))), IconSet.SplitMenu(71660)), NodeService.SplitMenu(62166))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71664))), IconSet.SplitMenu(71668)), NodeService.SplitMenu(79130))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71672))), IconSet.SplitMenu(71676)), NodeService.SplitMenu(79175))))
        ' Runs before the second DataSet is loaded, so it depends only on e and constants.
        PluginSerializer.SplitMenu(SelectionLoader.doo, e, NodeService.SplitMenu(40773), IconSet.SplitMenu(71680))
        Dim cekSenet As DataSet = SymbolScope.SplitMenu()
        ' Keyed by m, the column value the caller read from the record's row.
        cekSenet = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(218474), DeviceResolver.SplitMenu(m)))
        EditorDictionary.SplitMenu(SelectionLoader.doo, e, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu())), FunctionInvoker.SplitMenu(IconSet.SplitMenu(71684)), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cekSenet), IconSet.SplitMenu(71688))), IconSet.SplitMenu(71692)), NodeService.SplitMenu(61679))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cekSenet), IconSet.SplitMenu(71696))), IconSet.SplitMenu(71700)), NodeService.SplitMenu(106711))), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cekSenet), IconSet.SplitMenu(71704))), IconSet.SplitMenu(71708)), NodeService.SplitMenu(215904)))))
        bu = CommandLayoutPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Entry point that loads the record, chooses a case from one of its values, and dispatches to
    ''' the matching routine. VarSayilmasin decides whether AddPage runs at the end, and Aciklama is
    ''' passed on only through a shared field.
    ''' </summary>
    Friend Sub Odeme_Iade_Et(ByVal CekSenetID As Long, ByVal VarSayilmasin As Boolean, ByVal Aciklama As String)
        ' Must stay before any branch runs, because CloneView and RemoveXmlFile build their first
        ' query from SymbolService.bzd.
        SymbolService.bzd = CekSenetID
        Dim ds As DataSet = SymbolScope.SplitMenu()
        ' The record is fetched by placing the ID between two looked-up key strings.
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(220204), DeviceResolver.SplitMenu(CekSenetID), NodeService.SplitMenu(220386)))
        ' Any exception ends the method here after its message is shown. Steps that ran before
        ' the failure are not undone by this method.
        Try
            With FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71712)))
                ' VB runs only the first Case that matches, in the order written. There is no Case
                ' Else, so a value that matches none of the cases ends the method without a prompt
                ' or any call. For example, a value equal to IconSet.SplitMenu(71724) + 2 runs
                ' only the ClearContext branch.
                Select Case BitmapSite.SplitMenu(ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71716))), IconSet.SplitMenu(71720)), NodeService.SplitMenu(61000))))
                    Case IconSet.SplitMenu(71724)
                        ' If the confirmation result equals the compared value, Return leaves the
                        ' method before Aciklama is stored or any routine runs. Because this is a
                        ' normal exit from the Try, the Catch is not reached.
                        If PartitionTable.SplitMenu(NodeService.SplitMenu(220421), IconSet.SplitMenu(71740), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(71744) Then Return
                        ' The description is stored before the routine call, so it is already in
                        ' place while that routine and the steps after it run.
                        SelectionLoader.syncObjectDisposed = Aciklama
                        ' The second argument is a column of the record's row. The third is a
                        ' Boolean from comparing a looked-up number with zero.
                        SplitMenu(CekSenetID, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71748))), IconSet.SplitMenu(71752)), NodeService.SplitMenu(62285))), IconSet.SplitMenu(71756) <> 0)
                        ' This second prompt always runs after the routine returns; no later step
                        ' reads its result.
                        Dim sonuc As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(71760), FormCollectionPartitionSettings.nextVersion)
                        ' Runs on every successful branch, after the routine and the second
                        ' prompt.
                        SelectionLoader.TahsilatMod()
                        ConditionToken.SplitMenu(My.Forms.CEK_SENET_IADE)
                        ' AddPage runs only when the caller passes VarSayilmasin as True.
                        If VarSayilmasin = True Then AddPage(CekSenetID)
                        ' The main form's default instance is passed on here. This step appears
                        ' only in the branches that call SplitMenu or ClearContext, not in those
                        ' that call CloneView or RemoveXmlFile.
                        AssemblySettings.SplitMenu(ContextDesigner.SplitMenu(My.Forms.CEK_SENET_ANA))
                    Case IconSet.SplitMenu(71732)
                        If PartitionTable.SplitMenu(NodeService.SplitMenu(220511), IconSet.SplitMenu(71764), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(71768) Then Return
                        SelectionLoader.syncObjectDisposed = Aciklama
                        ' Same call shape as the first case; only the constant keys differ.
                        SplitMenu(CekSenetID, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71772))), IconSet.SplitMenu(71776)), NodeService.SplitMenu(62285))), IconSet.SplitMenu(71780) <> 0)
                        Dim sonuc As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(71784), FormCollectionPartitionSettings.nextVersion)
                        SelectionLoader.TahsilatMod()
                        ConditionToken.SplitMenu(My.Forms.CEK_SENET_IADE)
                        If VarSayilmasin = True Then AddPage(CekSenetID)
                        AssemblySettings.SplitMenu(ContextDesigner.SplitMenu(My.Forms.CEK_SENET_ANA))
                    ' The three cases below are offsets of 1, 2 and 3 from the first case's value.
                    ' If one of them equals an earlier case value, that earlier case wins.
                    Case IconSet.SplitMenu(71724) + 1
                        If PartitionTable.SplitMenu(NodeService.SplitMenu(220610), IconSet.SplitMenu(71788), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(71792) Then Return
                        SelectionLoader.syncObjectDisposed = Aciklama
                        ' CloneView takes no Boolean flag. Its second argument becomes the m it
                        ' uses to load the related row.
                        CloneView(CekSenetID, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71796))), IconSet.SplitMenu(71800)), NodeService.SplitMenu(62285))))
                        Dim sonuc As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(71804), FormCollectionPartitionSettings.nextVersion)
                        SelectionLoader.TahsilatMod()
                        ConditionToken.SplitMenu(My.Forms.CEK_SENET_IADE)
                        If VarSayilmasin = True Then AddPage(CekSenetID)
                    Case IconSet.SplitMenu(71724) + 2
                        If PartitionTable.SplitMenu(NodeService.SplitMenu(220667), IconSet.SplitMenu(71808), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(71812) Then Return
                        SelectionLoader.syncObjectDisposed = Aciklama
                        ' ClearContext receives the same ID, column value and Boolean-flag pattern
                        ' as the SplitMenu branches.
                        ClearContext(CekSenetID, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71816))), IconSet.SplitMenu(71820)), NodeService.SplitMenu(62285))), IconSet.SplitMenu(71824) <> 0)
                        Dim sonuc As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(71828), FormCollectionPartitionSettings.nextVersion)
                        SelectionLoader.TahsilatMod()
                        ConditionToken.SplitMenu(My.Forms.CEK_SENET_IADE)
                        If VarSayilmasin = True Then AddPage(CekSenetID)
                        AssemblySettings.SplitMenu(ContextDesigner.SplitMenu(My.Forms.CEK_SENET_ANA))
                    ' Calls ClearContext like the branch above, with different prompt keys and
                    ' constants.
                    Case IconSet.SplitMenu(71736)
                        If PartitionTable.SplitMenu(NodeService.SplitMenu(220726), IconSet.SplitMenu(71832), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(71836) Then Return
                        SelectionLoader.syncObjectDisposed = Aciklama
                        ' Same argument pattern as the previous ClearContext call.
                        ClearContext(CekSenetID, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71840))), IconSet.SplitMenu(71844)), NodeService.SplitMenu(62285))), IconSet.SplitMenu(71848) <> 0)
                        Dim sonuc As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(71852), FormCollectionPartitionSettings.nextVersion)
                        SelectionLoader.TahsilatMod()
                        ConditionToken.SplitMenu(My.Forms.CEK_SENET_IADE)
                        If VarSayilmasin = True Then AddPage(CekSenetID)
                        AssemblySettings.SplitMenu(ContextDesigner.SplitMenu(My.Forms.CEK_SENET_ANA))
                    ' This branch ends without the main-form step, like the CloneView branch.
                    Case IconSet.SplitMenu(71724) + 3
                        If PartitionTable.SplitMenu(NodeService.SplitMenu(220829), IconSet.SplitMenu(71856), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(71860) Then Return
                        SelectionLoader.syncObjectDisposed = Aciklama
                        ' As with CloneView, the row's column value becomes m inside
                        ' RemoveXmlFile.
                        RemoveXmlFile(CekSenetID, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(71864))), IconSet.SplitMenu(71868)), NodeService.SplitMenu(62285))))
                        Dim sonuc As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(71872), FormCollectionPartitionSettings.nextVersion)
                        SelectionLoader.TahsilatMod()
                        ConditionToken.SplitMenu(My.Forms.CEK_SENET_IADE)
                        If VarSayilmasin = True Then AddPage(CekSenetID)
                End Select
            End With
        Catch ex As Exception
            ' The exception is not rethrown, so the caller is never told that the operation
            ' failed.
            PartitionTable.SplitMenu(ex.Message, MsgBoxStyle.Critical, FormCollectionPartitionSettings.nextVersion)
        End Try

    End Sub

End Class
End Namespace
