' Handles clicks and cell edits on five DataGridViews of the form, and runs queries whose results
' come back as DataSets. Each grid follows the same flow. CellEnter stores two integers from the
' event in dgf and dgg, and CellBeginEdit stores a value read from the grid in dge. CellEndEdit
' then uses dgg and dgf to reach the edited cell and tests it against dge; after a prompt it
' either writes dge back or runs statement text built from the cell value and dge, then passes dgd
' to a follow-up call. Because all five grids share dge, dgf and dgg, each CellEndEdit depends on
' the CellEnter and CellBeginEdit of the same grid having run just before it. Clicks on
' DGV_ARA_GRUP and DGV_ALT_GRUP run preliminary queries and a prompt before a final statement, and
' Load picks setup calls by the value of ElleFen.StubFactory.cba.
Namespace TorvoRio
Partial Public Class STOK_TANIMLAR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by each grid's CellBeginEdit handler and read by every CellEndEdit handler, both to test
    ''' the edited cell and to be written back into it when the prompt's answer matches.
    ''' </summary>
    Dim dge As String
    ''' <summary>
    ''' Set from the event in every CellEnter handler and passed as the last argument to
    ''' ElleFen.MemoryToken.SplitMenu, which is how CellEndEdit reaches the edited cell.
    ''' </summary>
    Dim dgf As Integer
    ''' <summary>
    ''' Set in every CellEnter handler from ElleFen.QueueResolverToolboxLayout.SplitMenu(e), the
    ''' same call the click handlers compare against a constant; passed before dgf to
    ''' ElleFen.MemoryToken.SplitMenu.
    ''' </summary>
    Dim dgg As Integer

    ''' <summary>
    ''' Content click on DGV_ARA_GRUP; every handler for this grid reaches it through
    ''' ElleFen.FormTable.SplitMenu(Me). When the first test holds nothing happens, because that
    ''' branch is empty.
    ''' </summary>
    Private Sub DisableSolution(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_ARA_GRUP.CellContentClick
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.FormTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(346116) Then
        Else
            ' Reads a value from the grid through the same chain this grid's CellBeginEdit handler
            ' uses to fill dge, and returns when the test against Nothing holds, so no query runs
            ' for such a value.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.FormTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346120))), Nothing, ElleFen.IconSet.SplitMenu(346124) <> 0) Then Exit Sub
            ' The handler acts only when the value that CellEnter would store in dgg equals this
            ' constant; any other click does nothing.
            If ElleFen.QueueResolverToolboxLayout.SplitMenu(e) = ElleFen.IconSet.SplitMenu(346128) Then
                Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The statement text joins a fixed fragment, the quote-doubled grid value and a
                ' closing fragment before it runs; the result replaces the DataSet created just
                ' above.
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(515951), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.FormTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346132))))), ElleFen.NodeService.SplitMenu(2067))))
                ' Returns when a value taken from the first result matches the constant; the
                ' prompt and the final statement are reached only after this check and the next
                ' one pass.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(346136)))) = ElleFen.IconSet.SplitMenu(346140) Then Exit Sub
                Dim ds2 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The second query is built the same way from the same grid value, with a
                ' different opening fragment.
                ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(312573), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.FormTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346144))))), ElleFen.NodeService.SplitMenu(2067))))
                ' When the value from this second result exceeds the bound, a message is shown and
                ' the handler returns before the prompt is asked.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(346148)))) > ElleFen.IconSet.SplitMenu(346152) Then
                    Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(516476), ElleFen.IconSet.SplitMenu(346156), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Exit Sub
                End If
                ' The prompt's MsgBoxResult is compared to a constant: on a match the handler
                ' returns, otherwise the final statement runs.
                If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(516674), ElleFen.IconSet.SplitMenu(346160), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346164) Then Exit Sub
                ds = ElleFen.SymbolScope.SplitMenu()
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(516731), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.FormTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346168))))), ElleFen.NodeService.SplitMenu(2067))))
                ' dgd reaches ElleFen.ReferenceTreePartitionSettings only after the final
                ' statement, so each early return above skips this call.
                ElleFen.ReferenceTreePartitionSettings.SplitMenu(dgd)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Content click on DGV_ALT_GRUP, reached through ElleFen.IconContext.SplitMenu(Me). It has the
    ''' same shape as the DGV_ARA_GRUP click handler but runs one preliminary query instead of two,
    ''' so no message-and-return step comes before the prompt.
    ''' </summary>
    Private Sub AddPage(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_ALT_GRUP.CellContentClick
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.IconContext.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(346172) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.IconContext.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346176))), Nothing, ElleFen.IconSet.SplitMenu(346180) <> 0) Then Exit Sub
            If ElleFen.QueueResolverToolboxLayout.SplitMenu(e) = ElleFen.IconSet.SplitMenu(346184) Then
                Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(516260), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.IconContext.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346188))))), ElleFen.NodeService.SplitMenu(2067))))
                ' The single result check before the prompt; a match returns with nothing else
                ' run.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(346192)))) = ElleFen.IconSet.SplitMenu(346196) Then Exit Sub
                ' A matching prompt answer returns before the final statement, as in the
                ' DGV_ARA_GRUP click handler.
                If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(516822), ElleFen.IconSet.SplitMenu(346200), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346204) Then Exit Sub
                ds = ElleFen.SymbolScope.SplitMenu()
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(516879), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.IconContext.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346208))))), ElleFen.NodeService.SplitMenu(2067))))
                ' Same follow-up call for dgd as the DGV_ARA_GRUP click handler, made only after
                ' the final statement.
                ElleFen.ReferenceTreePartitionSettings.SplitMenu(dgd)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes the same single call for the editing control as the EditingControlShowing handlers of
    ''' the four other grids, so a change here needs repeating in each copy.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DGV_BIRIM.EditingControlShowing
        ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.MethodEventArgsPartitionSettings.SplitMenu(e), ElleFen.StubInvokerPartitionSettings.SplitMenu())
    End Sub

    ''' <summary>
    ''' End of an edit in DGV_BIRIM, reached through ElleFen.WindowSet.SplitMenu(Me). It relies on
    ''' dgg and dgf from this grid's CellEnter and on dge from its CellBeginEdit.
    ''' </summary>
    Private Sub ResolveMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_BIRIM.CellEndEdit
        ' Locates the edited cell with dgg and dgf, reads its value and tests it together with
        ' dge; when the test is false the handler ends without a prompt or a query.
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.WindowSet.SplitMenu(Me), dgg, dgf)), dge, ElleFen.IconSet.SplitMenu(346212) <> 0))) Then
            ' On the matching prompt answer the edit is undone by writing dge back into the same
            ' cell, and the handler returns before any statement runs.
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(516970), ElleFen.IconSet.SplitMenu(346216), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346220) Then
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.WindowSet.SplitMenu(Me), dgg, dgf), dge)
                Exit Sub
            End If
            Dim x As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The statement joins a fixed start, the quote-doubled new cell value, a fixed middle,
            ' the quote-doubled dge and a closing fragment. For example, a cell changed from it's
            ' to abc puts abc as the new value and it''s as the old value into the text.
            x = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517027), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.WindowSet.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517092)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            ' Unlike the other grids, DGV_BIRIM passes dgd to ElleFen.ImageTypePartitionSettings.
            ElleFen.ImageTypePartitionSettings.SplitMenu(dgd)
        End If
    End Sub

    ''' <summary>
    ''' Start of an edit in DGV_BIRIM: dge takes the grid value read through the chain ending in
    ''' ElleFen.Selection.SplitMenu, replacing whatever the previous edit in any grid left there.
    ''' </summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV_BIRIM.CellBeginEdit
        dge = ElleFen.ProjectTypePartitionSettings.nextVersion
        dge = ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.WindowSet.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346224))))
    End Sub

    ''' <summary>
    ''' Besides storing dgf and dgg, only this grid passes dgf through ElleFen.FunctionInvoker to
    ''' ElleFen.ComponentProvider on each cell entry.
    ''' </summary>
    Private Sub SplitMemory(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_BIRIM.CellEnter
        dgf = ElleFen.PluginSettingsToolboxLayout.SplitMenu(e)
        dgg = ElleFen.QueueResolverToolboxLayout.SplitMenu(e)
        ElleFen.ComponentProvider.SplitMenu(ElleFen.FunctionInvoker.SplitMenu(dgf))
    End Sub

    Private Sub ClearContext(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DGV_TUR.EditingControlShowing
        ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.MethodEventArgsPartitionSettings.SplitMenu(e), ElleFen.StubInvokerPartitionSettings.SplitMenu())
    End Sub

    ''' <summary>
    ''' Every DGV_TUR handler reaches the grid through ElleFen.AssemblyCollection.SplitMenu(Me).
    ''' </summary>
    Private Sub ClearContext(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV_TUR.CellBeginEdit
        dge = ElleFen.ProjectTypePartitionSettings.nextVersion
        dge = ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.AssemblyCollection.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346228))))
    End Sub

    ''' <summary>
    ''' Same confirm-or-restore flow as the DGV_BIRIM end-edit handler, with its own prompt and
    ''' statement fragments.
    ''' </summary>
    Private Sub DisposeOptions(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_TUR.CellEndEdit
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.AssemblyCollection.SplitMenu(Me), dgg, dgf)), dge, ElleFen.IconSet.SplitMenu(346232) <> 0))) Then
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(517129), ElleFen.IconSet.SplitMenu(346236), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346240) Then
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.AssemblyCollection.SplitMenu(Me), dgg, dgf), dge)
                Exit Sub
            End If
            Dim x As DataSet = ElleFen.SymbolScope.SplitMenu()
            x = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517182), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.AssemblyCollection.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517239)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            ' For DGV_TUR the follow-up call for dgd is ElleFen.ServerInfoPartitionSettings.
            ElleFen.ServerInfoPartitionSettings.SplitMenu(dgd)
        End If
    End Sub

    ''' <summary>
    ''' Stores only dgf and dgg; unlike DGV_BIRIM, entering a cell here makes no further call.
    ''' </summary>
    Private Sub JoinToolbox(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_TUR.CellEnter
        dgf = ElleFen.PluginSettingsToolboxLayout.SplitMenu(e)
        dgg = ElleFen.QueueResolverToolboxLayout.SplitMenu(e)
    End Sub

    ''' <summary>
    ''' Every DGV_GRUP handler reaches the grid through ElleFen.ToolbarStack.SplitMenu(Me).
    ''' </summary>
    Private Sub BuildActivator(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV_GRUP.CellBeginEdit
        dge = ElleFen.ProjectTypePartitionSettings.nextVersion
        dge = ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarStack.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346244))))
    End Sub

    ''' <summary>
    ''' Same flow as the other end-edit handlers, except that two statements run after the prompt.
    ''' </summary>
    Private Sub CleanClient(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_GRUP.CellEndEdit
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.ToolbarStack.SplitMenu(Me), dgg, dgf)), dge, ElleFen.IconSet.SplitMenu(346248) <> 0))) Then
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(517272), ElleFen.IconSet.SplitMenu(346252), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346256) Then
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.ToolbarStack.SplitMenu(Me), dgg, dgf), dge)
                Exit Sub
            End If
            Dim x As DataSet = ElleFen.SymbolScope.SplitMenu()
            x = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517327), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.ToolbarStack.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517388)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            x = ElleFen.SymbolScope.SplitMenu()
            ' This second statement differs from the first only in its opening fragment; both
            ' carry the new value and dge, and both run before dgd is passed on.
            x = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517423), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.ToolbarStack.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517388)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            ElleFen.ReferenceTreePartitionSettings.SplitMenu(dgd)
        End If
    End Sub

    ''' <summary>
    ''' CellEndEdit in this grid reads both of the values stored here to find the edited cell.
    ''' </summary>
    Private Sub ShowDialog(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_GRUP.CellEnter
        dgf = ElleFen.PluginSettingsToolboxLayout.SplitMenu(e)
        dgg = ElleFen.QueueResolverToolboxLayout.SplitMenu(e)
    End Sub

    ''' <summary>
    ''' The fifth copy of the shared editing-control call.
    ''' </summary>
    Private Sub BuildActivator(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DGV_GRUP.EditingControlShowing
        ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.MethodEventArgsPartitionSettings.SplitMenu(e), ElleFen.StubInvokerPartitionSettings.SplitMenu())
    End Sub

    ''' <summary>
    ''' Captures dge for DGV_ARA_GRUP with the same chain that this grid's click handler uses to
    ''' read the value it tests against Nothing.
    ''' </summary>
    Private Sub DisableSolution(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV_ARA_GRUP.CellBeginEdit
        dge = ElleFen.ProjectTypePartitionSettings.nextVersion
        dge = ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.FormTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346260))))
    End Sub

    ''' <summary>
    ''' Like the DGV_GRUP end-edit handler, this one runs two statements after the prompt.
    ''' </summary>
    Private Sub ExtractCommand(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_ARA_GRUP.CellEndEdit
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.FormTable.SplitMenu(Me), dgg, dgf)), dge, ElleFen.IconSet.SplitMenu(346264) <> 0))) Then
            ' Uses the same prompt argument as the DGV_ALT_GRUP end-edit handler.
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(517492), ElleFen.IconSet.SplitMenu(346268), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346272) Then
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.FormTable.SplitMenu(Me), dgg, dgf), dge)
                Exit Sub
            End If
            Dim x As DataSet = ElleFen.SymbolScope.SplitMenu()
            x = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517555), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.FormTable.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517632)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            Dim y As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' Built like x, differing only in its opening fragment.
            y = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517675), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.FormTable.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517632)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            ElleFen.ReferenceTreePartitionSettings.SplitMenu(dgd)
        End If
    End Sub

    Private Sub SaveSymbol(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_ARA_GRUP.CellEnter
        dgf = ElleFen.PluginSettingsToolboxLayout.SplitMenu(e)
        dgg = ElleFen.QueueResolverToolboxLayout.SplitMenu(e)
    End Sub

    Private Sub DisableSolution(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DGV_ARA_GRUP.EditingControlShowing
        ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.MethodEventArgsPartitionSettings.SplitMenu(e), ElleFen.StubInvokerPartitionSettings.SplitMenu())
    End Sub

    ''' <summary>
    ''' Captures dge for DGV_ALT_GRUP, read through ElleFen.IconContext.SplitMenu(Me).
    ''' </summary>
    Private Sub AddPage(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DGV_ALT_GRUP.CellBeginEdit
        dge = ElleFen.ProjectTypePartitionSettings.nextVersion
        dge = ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.IconContext.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346276))))
    End Sub

    ''' <summary>
    ''' End of an edit in DGV_ALT_GRUP; one statement runs when the prompt answer does not match.
    ''' </summary>
    Private Sub AddToolbar(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_ALT_GRUP.CellEndEdit
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.IconContext.SplitMenu(Me), dgg, dgf)), dge, ElleFen.IconSet.SplitMenu(346280) <> 0))) Then
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(517492), ElleFen.IconSet.SplitMenu(346284), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(346288) Then
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.IconContext.SplitMenu(Me), dgg, dgf), dge)
                Exit Sub
            End If
            Dim x As DataSet = ElleFen.SymbolScope.SplitMenu()
            x = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(517752), SQL_METIN(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.IconContext.SplitMenu(Me), dgg, dgf)))), ElleFen.NodeService.SplitMenu(517829)), SQL_METIN(dge)), ElleFen.NodeService.SplitMenu(2067))))
            ElleFen.ReferenceTreePartitionSettings.SplitMenu(dgd)
        End If
    End Sub

    Private Sub TestPackage(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_ALT_GRUP.CellEnter
        dgf = ElleFen.PluginSettingsToolboxLayout.SplitMenu(e)
        dgg = ElleFen.QueueResolverToolboxLayout.SplitMenu(e)
    End Sub

    Private Sub AddPage(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DGV_ALT_GRUP.EditingControlShowing
        ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.MethodEventArgsPartitionSettings.SplitMenu(e), ElleFen.StubInvokerPartitionSettings.SplitMenu())
    End Sub

    Private Sub AttachSolution(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Load handler where ElleFen.StubFactory.cba selects one of six setup groups. The first two
    ''' cases are identical, as are the third and fourth, and each of the last three makes two
    ''' ElleFen.AssistantTreePartitionSettings calls. A value that matches no case skips all setup
    ''' except the final call.
    ''' </summary>
    Private Sub SplitMemory(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case ElleFen.StubFactory.cba
            Case ElleFen.StubFactory.NetworkFactory.nextVersion
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.NetworkLoaderPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.SolutionProvider.SplitMenu(Me))
            Case ElleFen.StubFactory.NetworkFactory.firstCaption
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.NetworkLoaderPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.SolutionProvider.SplitMenu(Me))
            Case ElleFen.StubFactory.NetworkFactory.queryList
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.ActivityStackPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.VectorInfo.SplitMenu(Me))
            Case ElleFen.StubFactory.NetworkFactory.messageID
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.ActivityStackPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.VectorInfo.SplitMenu(Me))
            ' This case and the next two add a second call on the
            ' ElleFen.PageInfoPartitionSettings result, each with its own second argument and its
            ' own final ElleFen.ActivitySerializer argument.
            Case ElleFen.StubFactory.NetworkFactory.firstSession
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.AssistantInvokerPartitionSettings.SplitMenu(Me))
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.PageInfoPartitionSettings.SplitMenu(Me), ElleFen.PathSettingsPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.DomainInvoker.SplitMenu(Me))
            Case ElleFen.StubFactory.NetworkFactory.childSyncObject
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.AssistantInvokerPartitionSettings.SplitMenu(Me))
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.PageInfoPartitionSettings.SplitMenu(Me), ElleFen.DirectoryStackPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.RegistryDictionary.SplitMenu(Me))
            Case ElleFen.StubFactory.NetworkFactory.rootCancel
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.ClientSerializerPartitionSettings.SplitMenu(Me), ElleFen.AssistantInvokerPartitionSettings.SplitMenu(Me))
                ElleFen.AssistantTreePartitionSettings.SplitMenu(ElleFen.PageInfoPartitionSettings.SplitMenu(Me), ElleFen.BuilderOptionsPartitionSettings.SplitMenu(Me))
                Dim result As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.LineAttribute.SplitMenu(Me))
        End Select

        ' Runs after the Select Case for every value of cba, whether or not a case matched.
        ElleFen.DeploymentHelper.SplitMenu(ElleFen.OptionsDesignerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346292) <> 0)
    End Sub

    ''' <summary>
    ''' Converts DEGER to text and doubles each single quote so the value can sit inside a
    ''' single-quoted literal in the statements above. Convert.ToString turns Nothing into an empty
    ''' string. For example, it's becomes it''s, and the number 12 becomes 12 unchanged.
    ''' </summary>
    Private Function SQL_METIN(ByVal DEGER As Object) As String
        Return Convert.ToString(DEGER).Replace("'", "''")
    End Function

End Class
End Namespace
