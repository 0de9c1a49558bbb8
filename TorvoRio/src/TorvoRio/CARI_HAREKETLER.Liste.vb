' Fills a form's DataGridView and its summary controls from DataSets tied to
' SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID. Several event handlers each set the pair mr
' and ms, then call ClearContext(). ClearContext() runs a query between two
' SelectionLoader.FormKilitle calls and passes the result to SplitMenu(DataSet).
' SplitMenu(DataSet) copies the rows into the grid cell by cell, formats two named columns and
' writes totals from SelectionLoader.ToplamGetir. Two other handlers look up a record keyed by
' StoreFactory.messageID, set StoreFactory values and open the CARI_HAREKET_EKLE form, so mr and
' ms must be set before any reload.
Imports System.ComponentModel
Imports ElleFen
Namespace TorvoRio
Partial Public Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Dim mo As Class1
    ''' <summary>
    ''' Holds the last DataSet given to SplitMenu(DataSet). The row loop and the totals read it
    ''' back, so it must be set before either runs.
    ''' </summary>
    Friend mp As DataSet
    ''' <summary>
    ''' mr and ms are rewritten by every handler below and passed, in that order, to the query in
    ''' ClearContext().
    ''' </summary>
    Dim mr As String
    Dim ms As String
    ''' <summary>
    ''' mt is set to a constant when the loaded data matches the empty test, and from the grid after
    ''' totals are written.
    ''' </summary>
    Dim mt As Integer
    ''' <summary>
    ''' mu is built at the start of SplitMenu(DataSet) and is shown again when totals are written.
    ''' </summary>
    Dim mu As String
    ''' <summary>
    ''' mv, mw, mx and my are assigned only on the branch where the loaded data matches the empty
    ''' test.
    ''' </summary>
    Dim mv As Integer
    Dim mw As Integer
    Dim mx As String
    Dim my As String
    Dim mz As DataSet
    ''' <summary>
    ''' Stores e in both mp and mz before anything else, so later handlers see this DataSet even if
    ''' a step below returns early through an exception.
    ''' </summary>
    Friend Sub SplitMenu(ByVal e As DataSet)
        mp = e
        mz = e
        Dim m As DataSet = SymbolScope.SplitMenu
        ' A separate query keyed by the selected id supplies m. Its result drives mu and the
        ' header control, not the grid rows.
        m = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(337307), DeviceResolver.SplitMenu(SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID), NodeService.SplitMenu(2067)))
        ' When the value tested in m equals the constant, mu gets a fixed value. Otherwise it is
        ' text read from m and passed through the formatting call.
        If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(m), IconSet.SplitMenu(121080)))) = IconSet.SplitMenu(121084) Then
            mu = FunctionInvoker.SplitMenu(IconSet.SplitMenu(121088))
        Else
            mu = Selection.SplitMenu(DirectoryStack.SplitMenu(VT, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(m), IconSet.SplitMenu(121092))), IconSet.SplitMenu(121096)), IconSet.SplitMenu(121100))), CType(IconSet.SplitMenu(121104), Class1.FORMATLAMATIPI)))
        End If
        ' The control is filled from m only when the tested value exceeds the constant. Otherwise
        ' it keeps whatever text it already had.
        If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(m), IconSet.SplitMenu(121108)))) > IconSet.SplitMenu(121112) Then
            PartitionScope.SplitMenu(PaneProviderConditionTable.SplitMenu(Me), Selection.SplitMenu(LineManager.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(m), IconSet.SplitMenu(121116))), IconSet.SplitMenu(121120)), NodeService.SplitMenu(8743)), NodeService.SplitMenu(324447))))
        End If
        ' Below the threshold id, m is replaced by a query that takes no id. mu and the control
        ' are then rewritten from that result, overriding the values set above.
        If SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID < IconSet.SplitMenu(121124) Then
            m = SymbolScope.SplitMenu
            m = BuilderSettings.SplitMenu(NodeService.SplitMenu(337489))

            mu = Selection.SplitMenu(DirectoryStack.SplitMenu(VT, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(m), IconSet.SplitMenu(121128))), IconSet.SplitMenu(121132)), IconSet.SplitMenu(121136))), CType(IconSet.SplitMenu(121140), Class1.FORMATLAMATIPI)))

            PartitionScope.SplitMenu(PaneProviderConditionTable.SplitMenu(Me), NodeService.SplitMenu(337629))
        End If
        ' Writes mu, formatted again, into a second control. This happens on every load, whichever
        ' branch follows.
        PartitionScope.SplitMenu(NetworkOptionsConditionTable.SplitMenu(Me), Selection.SplitMenu(DirectoryStack.SplitMenu(VT, mu, CType(IconSet.SplitMenu(121144), Class1.FORMATLAMATIPI))))
        ' This call on the grid's collection comes before both branches, so it runs even when mp
        ' matches the empty test.
        ConfigTable.SplitMenu(DockingPaneInvoker.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me)))
        ' On a match, every summary control gets the same default value and mt through my are
        ' reset. Otherwise the rows of mp are copied into the grid.
        If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(mp), IconSet.SplitMenu(121148)))) = IconSet.SplitMenu(121152) Then
            PartitionScope.SplitMenu(ComponentStreamConditionTable.SplitMenu(Me), NodeService.SplitMenu(337688))
            PartitionScope.SplitMenu(SolutionStreamConditionTable.SplitMenu(Me), NodeService.SplitMenu(8740))
            PartitionScope.SplitMenu(PaneListConditionTable.SplitMenu(Me), NodeService.SplitMenu(8740))
            PartitionScope.SplitMenu(ViewDictionaryConditionTable.SplitMenu(Me), Selection.SplitMenu(DirectoryStack.SplitMenu(VT, NodeService.SplitMenu(8740), CType(IconSet.SplitMenu(121156), Class1.FORMATLAMATIPI))))
            PartitionScope.SplitMenu(PageConditionTable.SplitMenu(Me), Selection.SplitMenu(DirectoryStack.SplitMenu(VT, NodeService.SplitMenu(8740), CType(IconSet.SplitMenu(121160), Class1.FORMATLAMATIPI))))
            mt = IconSet.SplitMenu(121164)
            mv = PcitureScope.SplitMenu(NodeService.SplitMenu(8740))
            mw = PcitureScope.SplitMenu(NodeService.SplitMenu(8740))
            mx = Selection.SplitMenu(DirectoryStack.SplitMenu(VT, NodeService.SplitMenu(8740), CType(IconSet.SplitMenu(121168), Class1.FORMATLAMATIPI)))
            my = Selection.SplitMenu(DirectoryStack.SplitMenu(VT, NodeService.SplitMenu(8740), CType(IconSet.SplitMenu(121172), Class1.FORMATLAMATIPI)))
        Else
            Dim firstValue As String = ProjectTypePartitionSettings.nextVersion
            Dim list As ArrayList = ContextEditor.SplitMenu
            ' Walks i from the start constant up to the tested value minus a constant. Each pass
            ' fills one grid row.
            For i As Integer = IconSet.SplitMenu(121184) To ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(mp), IconSet.SplitMenu(121176)))) - IconSet.SplitMenu(121180) Step IconSet.SplitMenu(121248)
                Dim grid As DataGridView = ToolbarEditorConditionTable.SplitMenu(Me)
                ' rowIndex is read from the grid once per outer pass. It addresses the row that
                ' every inner pass writes into.
                Dim rowIndex As Integer = StoreDictionary.SplitMenu(DockingPaneInvoker.SplitMenu(grid))
                ' Walks j over the grid's columns. The column at j supplies the property used to
                ' pick the matching field of row i in mp.
                For j As Integer = IconSet.SplitMenu(121192) To MenuTable.SplitMenu(OutlineOptions.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me))) - IconSet.SplitMenu(121188) Step IconSet.SplitMenu(121244)
                    Dim cellText As String = ProjectTypePartitionSettings.nextVersion
                    ' When the source field compares equal to the tested constant, cellText
                    ' becomes the empty string, so that value is never written into the grid as
                    ' is.
                    If DomainStack.SplitMenu(ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(mp), IconSet.SplitMenu(121196))), i), PageAttribute.SplitMenu(MenuInfo.SplitMenu(OutlineOptions.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me)), j)))), Nothing, IconSet.SplitMenu(121200) <> 0) = IconSet.SplitMenu(121204) Then
                        cellText = ""
                    Else
                        cellText = Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(mp), IconSet.SplitMenu(121208))), i), PageAttribute.SplitMenu(MenuInfo.SplitMenu(OutlineOptions.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me)), j))))
                    End If

                    ' The plain text is written first. The two column checks below may overwrite
                    ' it with a formatted version.
                    CommandList.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(RegistryTable.SplitMenu(DockingPaneInvoker.SplitMenu(grid), rowIndex)), j), cellText)
                    ' For the column whose property matches this name, the cell text is
                    ' reformatted and the column's alignment is set. The alignment is applied
                    ' again on every row.
                    If DomainStack.SplitMenu(PageAttribute.SplitMenu(MenuInfo.SplitMenu(OutlineOptions.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me)), j)), NodeService.SplitMenu(62207), IconSet.SplitMenu(121212) <> 0) = IconSet.SplitMenu(121216) Then
                        CommandList.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(RegistryTable.SplitMenu(DockingPaneInvoker.SplitMenu(grid), rowIndex)), j), NodeInfo.SplitMenu(DirectoryStack.SplitMenu(VT, cellText, CType(IconSet.SplitMenu(121220), Class1.FORMATLAMATIPI))))
                        ControlInvoker.SplitMenu(DirectorySet.SplitMenu(MenuInfo.SplitMenu(OutlineOptions.SplitMenu(grid), j)), CType(IconSet.SplitMenu(121224), DataGridViewContentAlignment))
                    End If

                    ' A second named column gets the same treatment with its own format constant.
                    ' The two checks are independent of each other.
                    If DomainStack.SplitMenu(PageAttribute.SplitMenu(MenuInfo.SplitMenu(OutlineOptions.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me)), j)), NodeService.SplitMenu(84227), IconSet.SplitMenu(121228) <> 0) = IconSet.SplitMenu(121232) Then
                        CommandList.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(RegistryTable.SplitMenu(DockingPaneInvoker.SplitMenu(grid), rowIndex)), j), NodeInfo.SplitMenu(DirectoryStack.SplitMenu(VT, cellText, CType(IconSet.SplitMenu(121236), Class1.FORMATLAMATIPI))))
                        ControlInvoker.SplitMenu(DirectorySet.SplitMenu(MenuInfo.SplitMenu(OutlineOptions.SplitMenu(grid), j)), CType(IconSet.SplitMenu(121240), DataGridViewContentAlignment))
                    End If

                Next j
                ' grid is fetched again from the form at the top of the next pass, so this
                ' assignment does not carry over to the next row.
                grid = MenuItemEventArgsPartitionSettings.nextVersion

            Next
            ' Totals are written only when the tested value exceeds the constant. Otherwise the
            ' summary controls keep their earlier text.
            If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(mp), IconSet.SplitMenu(121252)))) > IconSet.SplitMenu(121256) Then
                Dim totals As DataSet = SymbolScope.SplitMenu
                ' ToplamGetir reads mp with a field argument and a second argument. The two
                ' formatted totals below pass an empty string as that second argument.
                PartitionScope.SplitMenu(SolutionStreamConditionTable.SplitMenu(Me), SelectionLoader.ToplamGetir(mp, NodeService.SplitMenu(337735), NodeService.SplitMenu(337800)))
                PartitionScope.SplitMenu(PaneListConditionTable.SplitMenu(Me), SelectionLoader.ToplamGetir(mp, NodeService.SplitMenu(337855), NodeService.SplitMenu(337916)))
                PartitionScope.SplitMenu(PageConditionTable.SplitMenu(Me), Selection.SplitMenu(DirectoryStack.SplitMenu(VT, SelectionLoader.ToplamGetir(mp, NodeService.SplitMenu(337967), ""), CType(IconSet.SplitMenu(121260), Class1.FORMATLAMATIPI))))
                PartitionScope.SplitMenu(ViewDictionaryConditionTable.SplitMenu(Me), Selection.SplitMenu(DirectoryStack.SplitMenu(VT, SelectionLoader.ToplamGetir(mp, NodeService.SplitMenu(338024), ""), CType(IconSet.SplitMenu(121264), Class1.FORMATLAMATIPI))))
                ' Combines fixed text with a value read from the grid's row collection after every
                ' row has been added.
                PartitionScope.SplitMenu(ComponentStreamConditionTable.SplitMenu(Me), PageInvoker.SplitMenu(NodeService.SplitMenu(338085), FunctionInvoker.SplitMenu(ImageSettings.SplitMenu(DockingPaneInvoker.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me))))))
                ' Writes the unformatted mu into the control that earlier received its formatted
                ' form.
                PartitionScope.SplitMenu(NetworkOptionsConditionTable.SplitMenu(Me), mu)
                ' mt takes the same grid value used in the label above.
                mt = ImageSettings.SplitMenu(DockingPaneInvoker.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me)))
            End If
            ' This last call on the grid runs only on the branch that copied rows.
            DomainType.SplitMenu(ToolbarEditorConditionTable.SplitMenu(Me))
        End If
    End Sub
    ''' <summary>
    ''' Handles an event by either showing a message or placing one control relative to another and
    ''' setting two StoreFactory values.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.EventArgs)
        ' When the SelectionLoader.dof check gives the matching value, only a message box is
        ' shown. Its answer is discarded and nothing else changes.
        If If(ControlAttributeConditionTable.SplitMenu(SelectionLoader.dof), 1, 0) = IconSet.SplitMenu(121268) Then
            Dim result As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(338136), CType(IconSet.SplitMenu(121272), MsgBoxStyle), FormCollectionPartitionSettings.nextVersion)
        Else
            ' X is one measure of the second control minus a constant. Y is that control's measure
            ' minus the first control's measure minus the same measure again. For example, 40 -
            ' 100 - 40 gives -100, so Y reduces to the negated measure of the first control.
            ActionResolverConditionTable.SplitMenu(DockingPaneContextConditionTable.SplitMenu(Me), MemoryLayoutConditionTable.SplitMenu(Me), New Point(SolutionSerializer.SplitMenu(MemoryLayoutConditionTable.SplitMenu(Me)) - IconSet.SplitMenu(121276), DriveHelper.SplitMenu(MemoryLayoutConditionTable.SplitMenu(Me)) - DriveHelper.SplitMenu(DockingPaneContextConditionTable.SplitMenu(Me)) - DriveHelper.SplitMenu(MemoryLayoutConditionTable.SplitMenu(Me))))
            ' These StoreFactory values are set after the control call and are read by code
            ' outside this form.
            StoreFactory.SeciliResourceConverter = CType(IconSet.SplitMenu(121280), StoreFactory.ResourceConverter)
            StoreFactory.nextVersion = CByte(IconSet.SplitMenu(121284))
        End If
    End Sub
    Private Sub ClearContext(ByVal e As Object, ByVal m As System.EventArgs)
        ' X is the difference of one measure between the two controls, and Y is a second measure
        ' of the second control. For example, 300 and 120 give an X of 180.
        ActionResolverConditionTable.SplitMenu(SolutionHelperConditionTable.SplitMenu(Me), ServerEventArgsConditionTable.SplitMenu(Me), New Point(ActionConverter.SplitMenu(ServerEventArgsConditionTable.SplitMenu(Me)) - ActionConverter.SplitMenu(SolutionHelperConditionTable.SplitMenu(Me)), DriveHelper.SplitMenu(ServerEventArgsConditionTable.SplitMenu(Me))))
    End Sub
    ''' <summary>
    ''' Sets mr and ms from the same unadjusted source value, giving a pair whose two ends are
    ''' equal.
    ''' </summary>
    Private Sub BuildActivator(ByVal e As Object, ByVal m As System.EventArgs)
        mr = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        ' Every handler of this kind writes text to one control. The text is built from a value
        ' obtained from the sender e and a handler-specific constant.
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121288)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ' Reloads with the new mr and ms. Without this call the grid keeps the rows from the
        ' earlier pair.
        ClearContext()
    End Sub
    Private Sub DisableSolution(ByVal e As Object, ByVal m As System.EventArgs)
        ' mr comes from the same source shifted through BookmarkResolver by a constant, while ms
        ' stays unshifted.
        mr = DriveEditor.SplitMenu(BookmarkResolver.SplitMenu(TemplateDesignerConditionTable.SplitMenu, IconSet.ebg(121292)))
        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121300)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub
    Private Sub AddPage(ByVal e As Object, ByVal m As System.EventArgs)

        ' Same as the handler above, with its own shift constant for mr.
        mr = DriveEditor.SplitMenu(BookmarkResolver.SplitMenu(TemplateDesignerConditionTable.SplitMenu, IconSet.ebg(121304)))
        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121312)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub
    Private Sub ResolveMenu(ByVal e As Object, ByVal m As System.EventArgs)
        ' mr is derived through PageDesignerConditionTable with this handler's constant, while ms
        ' stays unshifted.
        mr = DriveEditor.SplitMenu(PageDesignerConditionTable.SplitMenu(TemplateDesignerConditionTable.SplitMenu, IconSet.SplitMenu(121316)))
        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121320)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub
    Private Sub SplitMemory(ByVal e As Object, ByVal m As System.EventArgs)
        mr = DriveEditor.SplitMenu(PageDesignerConditionTable.SplitMenu(TemplateDesignerConditionTable.SplitMenu, IconSet.SplitMenu(121324)))

        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121328)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub
    Private Sub DisposeOptions(ByVal e As Object, ByVal m As System.EventArgs)
        mr = DriveEditor.SplitMenu(PageDesignerConditionTable.SplitMenu(TemplateDesignerConditionTable.SplitMenu, IconSet.SplitMenu(121332)))
        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121336)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub
    Private Sub JoinToolbox(ByVal e As Object, ByVal m As System.EventArgs)
        ' mr is derived through ActivityManagerConditionTable, while ms stays unshifted.
        mr = DriveEditor.SplitMenu(ActivityManagerConditionTable.SplitMenu(TemplateDesignerConditionTable.SplitMenu, IconSet.SplitMenu(121340)))
        ms = DriveEditor.SplitMenu(TemplateDesignerConditionTable.SplitMenu)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121344)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub
    Private Sub CleanClient(ByVal e As Object, ByVal m As System.EventArgs)
        ' Unlike the other handlers, both mr and ms take fixed values rather than values derived
        ' from the shared source.
        mr = NodeService.SplitMenu(325109)
        ms = NodeService.SplitMenu(325130)
        PageServiceConditionTable.SplitMenu(VT, PackageTreeConditionTable.SplitMenu(Me), Selection.SplitMenu(ReferenceLoader.SplitMenu(e, Nothing, NodeService.SplitMenu(325100), AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(121348)), Nothing, Nothing, BuilderTokenPartitionSettings.nextVersion)))

        ClearContext()
    End Sub
    ''' <summary>
    ''' Runs the query for the current mr and ms and fills the form from its result. Every handler
    ''' that changes the pair calls it afterward.
    ''' </summary>
    Friend Sub ClearContext()
        ' Writes a value read from the same control back into it before querying.
        TreeNodeDesigner.SplitMenu(TextFileInvokerConditionTable.SplitMenu(Me), NodeStack.SplitMenu(AssemblyInfo.SplitMenu(TextFileInvokerConditionTable.SplitMenu(Me))))
        Dim message As System.Data.DataSet = SymbolScope.SplitMenu
        ' The two FormKilitle calls bracket the query and the grid refill, with flags taken from
        ' separate constants.
        SelectionLoader.FormKilitle(Me, IconSet.SplitMenu(121352) <> 0)
        ' Passes SelectionLoader.dpb, the selected id, mr, ms and three reads of the same control,
        ' in the order the query expects.
        message = ControlTokenConditionTable.SplitMenu(SelectionLoader.dpb, SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID, mr, ms, AssemblyInfo.SplitMenu(TextFileInvokerConditionTable.SplitMenu(Me)), AssemblyInfo.SplitMenu(TextFileInvokerConditionTable.SplitMenu(Me)), AssemblyInfo.SplitMenu(TextFileInvokerConditionTable.SplitMenu(Me)))
        ' Hands the result to SplitMenu(DataSet), which replaces mp and refills the grid and
        ' summary controls.
        SplitMenu(message)
        SelectionLoader.FormKilitle(Me, IconSet.SplitMenu(121356) <> 0)
    End Sub

    ''' <summary>
    ''' Reloads first, so the later calls on the control work with freshly filled data. The Boolean
    ''' result is not examined.
    ''' </summary>
    Private Overloads Sub ShowDialog(ByVal e As Object, ByVal m As System.EventArgs)
        ClearContext()
        Dim result As Boolean = ActivitySerializer.SplitMenu(TextFileInvokerConditionTable.SplitMenu(Me))
        ImageOptions.ClearContext(TextFileInvokerConditionTable.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Looks up the record keyed by StoreFactory.messageID and, unless the check fails, prepares
    ''' StoreFactory values and opens CARI_HAREKET_EKLE.
    ''' </summary>
    Private Sub ExtractCommand(ByVal e As Object, ByVal m As System.EventArgs)


        Dim ds As DataSet = SymbolScope.SplitMenu
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(212422), DeviceResolver.SplitMenu(StoreFactory.messageID), NodeService.SplitMenu(2067)))
        ' When the tested value equals the constant, If gives 1. Comparing that 1 or 0 with the
        ' last constant decides whether to warn and stop.
        If If(ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(121360)))) = IconSet.SplitMenu(121364), 1, 0) = IconSet.SplitMenu(121368) Then
            Dim answer As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(325220), CType(IconSet.SplitMenu(121372), MsgBoxStyle), NodeService.SplitMenu(239105))
            ' Leaves before any StoreFactory value is changed, so the earlier values stay in
            ' place.
            Exit Sub
        End If
        ' StoreFactory.bys takes a field read from ds, converted through NetworkQueue.
        StoreFactory.bys = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(121376))), IconSet.SplitMenu(121380)), NodeService.SplitMenu(8725)))
        StoreFactory.SeciliCariHareketTipi = CType(IconSet.SplitMenu(121384), Cls_CariHareket.Cari_Hareket_Tipi)
        ' Sets the CARI_HAREKET_EKLE form's caption from SelectionLoader.IslemAdiGetir before the
        ' form is opened.
        TreeNodeDesigner.SplitMenu(AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), SelectionLoader.IslemAdiGetir(CType(IconSet.SplitMenu(121388), Class_KayitGoster.ISLEM_BILGI_ID)))
        ' The returned DialogResult is kept only in a local, and nothing reloads this form after
        ' the form closes.
        Dim result As DialogResult = ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
    End Sub

    ''' <summary>
    ''' Follows the same steps as ExtractCommand with its own constants. The two differ only in the
    ''' values they give StoreFactory and the caption.
    ''' </summary>
    Private Sub SaveSymbol(ByVal e As Object, ByVal m As System.EventArgs)
        Dim ds As DataSet = SymbolScope.SplitMenu
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(212422), DeviceResolver.SplitMenu(StoreFactory.messageID), NodeService.SplitMenu(2067)))
        If If(ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(121392)))) = IconSet.SplitMenu(121396), 1, 0) = IconSet.SplitMenu(121400) Then
            Dim answer As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(325220), CType(IconSet.SplitMenu(121404), MsgBoxStyle), NodeService.SplitMenu(239105))
            Exit Sub
        End If
        StoreFactory.bys = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(121408))), IconSet.SplitMenu(121412)), NodeService.SplitMenu(8725)))
        StoreFactory.SeciliCariHareketTipi = CType(IconSet.SplitMenu(121416), Cls_CariHareket.Cari_Hareket_Tipi)
        TreeNodeDesigner.SplitMenu(AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), SelectionLoader.IslemAdiGetir(CType(IconSet.SplitMenu(121420), Class_KayitGoster.ISLEM_BILGI_ID)))
        Dim result As DialogResult = ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
    End Sub


End Class
End Namespace
