' Event handlers for a Windows form. Each handler passes the form, its sender or its event
' arguments through ElleFen helper calls, and reads every constant from ElleFen.IconSet.SplitMenu
' lookups. The cell handler stores two indexes in ctm and ctn, and the later handlers use ctm to
' choose the element they act on. Two handlers set FATURA_STOK_EKLE_GUNCELLE and
' ElleFen.StubFactory.cbc before the call that returns a DialogResult for STOK_SEC. Two KeyPress
' handlers decide how each typed character is handled.
Imports FastReport
Imports FastReport.Utils
Imports System.IO
Namespace TorvoRio
Partial Public Class Fatura_Ekle
    Inherits Form

    ''' <summary>
    ''' Second index from the latest cell event; it is paired with ctm to reach a single item.
    ''' </summary>
    Dim ctn As Integer
    ''' <summary>
    ''' Handed to ElleFen.PackageContext.SplitMenu along with a value converted from the loaded data
    ''' set.
    ''' </summary>
    Dim cuc As Cls_Stok

    Private Sub BuildActivator(sender As Object, e As EventArgs)
        ' The Boolean is true whenever the looked-up number is nonzero.
        ElleFen.ContextOptionsPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(314624) <> 0)
    End Sub

    ''' <summary>
    ''' Both values are assigned before the STOK_SEC call, so they are already set while that form
    ''' runs.
    ''' </summary>
    Private Sub DisableSolution(sender As Object, e As EventArgs)
        FATURA_STOK_EKLE_GUNCELLE = CByte(ElleFen.IconSet.SplitMenu(314628))
        ElleFen.StubFactory.cbc = CType(ElleFen.IconSet.SplitMenu(314632), ElleFen.StubFactory.OptionsEditor)
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.STOK_SEC)
    End Sub

    Private Sub SplitMenu(sender As Object, e As DataGridViewCellEventArgs)
        ctm = ElleFen.PluginSettingsToolboxLayout.SplitMenu(e)
        ctn = ElleFen.QueueResolverToolboxLayout.SplitMenu(e)
        Dim state As Boolean = ElleFen.IconSet.SplitMenu(314636) <> 0
        If If(ElleFen.VectorDesignerPartitionSettings.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ctm)), ctn)), 1, 0) = ElleFen.IconSet.SplitMenu(314640) Then state = ElleFen.IconSet.SplitMenu(314644) <> 0
        ' The Then branch is empty, so the loop runs only when BOS_SATIR_EKLE, mapped to 1 or 0,
        ' differs from the looked-up value.
        If If(BOS_SATIR_EKLE, 1, 0) = ElleFen.IconSet.SplitMenu(314648) Then
        Else
            ' The element index is a size read from the form's object minus a looked-up offset,
            ' and lastIndex is a value read from that element, reduced by a second lookup.
            Dim lastIndex As Integer = ElleFen.MenuTable.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(314652)))) - ElleFen.IconSet.SplitMenu(314656)
            ' The start, the bound and the step are evaluated once, before the first pass. With a
            ' positive step and a start above lastIndex, the body does not run.
            For i As Integer = ElleFen.IconSet.SplitMenu(314660) To lastIndex Step ElleFen.IconSet.SplitMenu(314668)
                ' On each pass, item i of the element is given the same value,
                ' FormCollectionPartitionSettings.nextVersion.
                ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(314664))), i), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Next
        End If
    End Sub

    Private Sub AddPage(sender As Object, e As EventArgs)
        ' This follows the same steps as DisableSolution, but with other lookups, so STOK_SEC sees
        ' different settings.
        FATURA_STOK_EKLE_GUNCELLE = CByte(ElleFen.IconSet.SplitMenu(314996))
        ElleFen.StubFactory.cbc = CType(ElleFen.IconSet.SplitMenu(315000), ElleFen.StubFactory.OptionsEditor)
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.STOK_SEC)
    End Sub

    Private Sub ResolveMenu(sender As Object, e As EventArgs)
        ' Any exception from the guards or from the two final calls is caught and dropped, so the
        ' handler ends with no message.
        Try
            ' The first guard compares a size read from the form's object with a looked-up value
            ' and leaves when they match.
            If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(315004) Then
                Exit Sub
            End If
            ' Each guard leaves the handler before ctm or FTR is used, so the last two calls run
            ' only when every check passes.
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(315008) Then Exit Sub
            ' The third guard passes Nothing and a Boolean to a check, and leaves when the check
            ' returns True.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(315012))), Nothing, ElleFen.IconSet.SplitMenu(315016) <> 0) Then Exit Sub
            ' ctm selects the element, so this acts on the item chosen by the last cell event.
            ElleFen.AspectToolboxLayout.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ctm)
            ElleFen.GroupInvokerPartitionSettings.SplitMenu(FTR, ElleFen.IconSet.SplitMenu(315020))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SplitMemory(sender As Object, e As EventArgs)
        ' The two looked-up values take the place of the sender and event arguments in a call to
        ' ClearContext.
        ClearContext(ElleFen.IconSet.SplitMenu(315024), ElleFen.IconSet.SplitMenu(315028))
    End Sub

    ''' <summary>
    ''' The guards match ResolveMenu's, but there is no Try block here, so a failure is passed up to
    ''' the caller.
    ''' </summary>
    Private Sub DisposeOptions(sender As Object, e As EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(315032) Then
        Else
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(315036) Then Exit Sub
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(315040))), Nothing, ElleFen.IconSet.SplitMenu(315044) <> 0) Then Exit Sub
            ' This first data set is replaced on the next line.
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' NodeService lookups are joined with a value read from the element at ctm. Helpers
            ' turn the result into a new DataSet.
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(491808), ElleFen.DiskManager.SplitMenu(ElleFen.LineTree.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ctm)), ElleFen.NodeService.SplitMenu(225451)))), ElleFen.NodeService.SplitMenu(2067))))
            ' The handler leaves when a value read from the data set equals the lookup, so cuc is
            ' left unchanged.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(315048)))) = ElleFen.IconSet.SplitMenu(315052) Then Exit Sub
            ' A value from the data set is converted and passed to cuc, together with two
            ' Booleans, each true when its lookup is nonzero.
            ElleFen.PackageContext.SplitMenu(cuc, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(315056))), ElleFen.IconSet.SplitMenu(315060)), ElleFen.NodeService.SplitMenu(16251))), ElleFen.IconSet.SplitMenu(315064) <> 0, ElleFen.IconSet.SplitMenu(315068) <> 0)
        End If
    End Sub

    Private Sub SplitMenu(sender As Object, e As KeyPressEventArgs)
        Dim txt As TextBox = ElleFen.ConfigListCommandManager.SplitMenu(sender)
        ' When the search of the text box's contents gives more than the lookup, only a match with
        ' a single key reaches the StubDictionary call. Other keys pass unchanged.
        If CUInt(ElleFen.SelectionInvoker.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(txt), ElleFen.NodeService.SplitMenu(11560), CType(ElleFen.IconSet.SplitMenu(315132), CompareMethod))) > CUInt(ElleFen.IconSet.SplitMenu(315136)) Then
            If ElleFen.DockingPaneSite.SplitMenu(e) = ElleFen.ProjectSettingsPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(315140)) Then
                ElleFen.StubDictionary.SplitMenu(e, ElleFen.IconSet.SplitMenu(315144) <> 0)
            End If
        ElseIf ElleFen.DockingPaneSite.SplitMenu(e) = ElleFen.ProjectSettingsPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(315148)) Or If(ElleFen.StreamLayout.SplitMenu(ElleFen.DockingPaneSite.SplitMenu(e)) < ElleFen.IconSet.SplitMenu(315152), 1, 0) = ElleFen.IconSet.SplitMenu(315156) And If(ElleFen.StreamLayout.SplitMenu(ElleFen.DockingPaneSite.SplitMenu(e)) > ElleFen.IconSet.SplitMenu(315160), 1, 0) = ElleFen.IconSet.SplitMenu(315164) Or ElleFen.StreamLayout.SplitMenu(ElleFen.DockingPaneSite.SplitMenu(e)) = ElleFen.IconSet.SplitMenu(315168) Or ElleFen.StreamLayout.SplitMenu(ElleFen.DockingPaneSite.SplitMenu(e)) = ElleFen.IconSet.SplitMenu(315172) Then
            ' In the ElseIf above, And binds more tightly than Or. The condition therefore holds
            ' when the key equals the first lookup, when both range tests hold, or when the key
            ' code equals either of the last two lookups.
            ElleFen.StubDictionary.SplitMenu(e, ElleFen.IconSet.SplitMenu(315176) <> 0)
        Else
            ' Every key that fails the tests above gets the third Boolean.
            ElleFen.StubDictionary.SplitMenu(e, ElleFen.IconSet.SplitMenu(315180) <> 0)
        End If
    End Sub

    Private Sub ClearContext(sender As Object, e As KeyPressEventArgs)
        Dim txt As TextBox = ElleFen.ConfigListCommandManager.SplitMenu(sender)
        ' CShort converts the key code once, and both range tests reuse it.
        Dim keyCode As Short = CShort(ElleFen.StreamLayout.SplitMenu(ElleFen.DockingPaneSite.SplitMenu(e)))
        ' And and Or do not short-circuit, so every test is evaluated. As above, the pair joined
        ' by And is grouped before the Or tests.
        If If(keyCode < ElleFen.IconSet.SplitMenu(315184), 1, 0) = ElleFen.IconSet.SplitMenu(315188) And If(keyCode > ElleFen.IconSet.SplitMenu(315192), 1, 0) = ElleFen.IconSet.SplitMenu(315196) Or AscW(ElleFen.DockingPaneSite.SplitMenu(e)) = ElleFen.IconSet.SplitMenu(315200) Or AscW(ElleFen.DockingPaneSite.SplitMenu(e)) = ElleFen.IconSet.SplitMenu(315204) Then
        Else
            ' In all other cases, the typed character is replaced with ChrW of a looked-up code.
            ElleFen.ToolbarHelper.SplitMenu(e, ChrW(ElleFen.IconSet.SplitMenu(315208)))
        End If
    End Sub
End Class
End Namespace
