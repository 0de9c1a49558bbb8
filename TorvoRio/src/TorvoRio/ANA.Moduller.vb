' Event handlers for the ANA form, nearly all of whose work goes through helpers reached via
' ElleFen. Most handlers follow one of three shapes. Some pass an object taken from this form to
' ElleFen.AssemblySettings.SplitMenu. Some open a form from My.Forms through
' ElleFen.ActivityTable.SplitMenu. Others first pass dlx to
' ElleFen.PaneManagerPartitionSettings.SplitMenu and then, depending on a flag derived from
' ElleFen.SelectionLoader.dof, either call ElleFen.PartitionTable.SplitMenu or open a form.
' ElleFen.SelectionLoader carries shared state (dmt, dof, dog, doh) that several handlers read,
' and doh is also written here before being passed on. Three handlers switch paired controls
' through DriveHelper, ProcessTree and DeploymentConverter, and one nudges five numeric values on
' dlx up or down according to their *_DONGUARTIR flags.
Namespace TorvoRio
Partial Public Class ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Either calls ElleFen.PartitionTable.SplitMenu, or fills members of the FIRMA_BILGILERI form
    ''' and then opens it. Which path runs depends on ElleFen.SelectionLoader.dmt.
    ''' </summary>
    Private Sub IncreaseEmulator(ByVal e As Object, ByVal m As EventArgs)
        ' If turns the Boolean dmt into 1 or 0 so it can be compared with the value from
        ' ElleFen.IconSet.SplitMenu. On a match, only the three-argument PartitionTable call runs
        ' and no form is touched.
        If If(ElleFen.SelectionLoader.dmt, 1, 0) = ElleFen.IconSet.SplitMenu(355072) Then
            Dim answer As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529250), ElleFen.IconSet.SplitMenu(355076), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' pageText goes to ElleFen.BuilderSettings.SplitMenu before any of the nine statements
            ' below read ElleFen.BuilderSettings.bzs, and that order is part of the sequence those
            ' reads follow.
            Dim pageText As String = ElleFen.NodeService.SplitMenu(529323)
            ElleFen.BuilderSettings.SplitMenu(pageText)
            ElleFen.PackageScope.nextVersion = ElleFen.IconSet.SplitMenu(355080)
            ' My.Forms.FIRMA_BILGILERI returns the default instance and creates one if none exists
            ' or the last was disposed. The nine statements below all act on the instance captured
            ' here.
            Dim companyInfo As FIRMA_BILGILERI = My.Forms.FIRMA_BILGILERI
            ' The next nine statements share one pattern. A per-line getter takes a member out of
            ' companyInfo. A value is built by feeding bzs through OptionsManager and then
            ' DirectoryContext (with a first IconSet key), FileStream, PartitionInvoker (with a
            ' second IconSet key), PcitureQueue (with a NodeService key) and ResourceResolver.
            ' TreeNodeDesigner.SplitMenu then receives the member and the value. From line to
            ' line, mostly the getter and the three keys change.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.CommandTableToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355084))), ElleFen.IconSet.SplitMenu(355088)), ElleFen.NodeService.SplitMenu(437928))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.WindowLayoutToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355092))), ElleFen.IconSet.SplitMenu(355096)), ElleFen.NodeService.SplitMenu(529362))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.PageScopeToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355100))), ElleFen.IconSet.SplitMenu(355104)), ElleFen.NodeService.SplitMenu(529381))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BuilderListToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355108))), ElleFen.IconSet.SplitMenu(355112)), ElleFen.NodeService.SplitMenu(529396))))
            ' The member comes from ComponentResolverToolboxLayout and the final call is
            ' ClientEventArgs.SplitMenu instead of TreeNodeDesigner.SplitMenu; the rest of the
            ' chain matches the other lines.
            ElleFen.ClientEventArgs.SplitMenu(ElleFen.ComponentResolverToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355116))), ElleFen.IconSet.SplitMenu(355120)), ElleFen.NodeService.SplitMenu(529407))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DockingPaneSerializerToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355124))), ElleFen.IconSet.SplitMenu(355128)), ElleFen.NodeService.SplitMenu(529418))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ViewSetToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355132))), ElleFen.IconSet.SplitMenu(355136)), ElleFen.NodeService.SplitMenu(529443))))
            ' The final call here is VectorResolver.SplitMenu on the member from
            ' DeploymentSerializerPartitionSettings, and the PcitureQueue result passes through
            ' NodeInfo and then ToolbarSite in place of ResourceResolver.
            ElleFen.VectorResolver.SplitMenu(ElleFen.DeploymentSerializerPartitionSettings.SplitMenu(companyInfo), ElleFen.ToolbarSite.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355140))), ElleFen.IconSet.SplitMenu(355144)), ElleFen.NodeService.SplitMenu(529458)))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.TreeNodeEditorToolboxLayout.SplitMenu(companyInfo), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(355148))), ElleFen.IconSet.SplitMenu(355152)), ElleFen.NodeService.SplitMenu(529479))))
            ' companyInfo is repointed after the nine statements, so it no longer refers to the
            ' instance they filled. The next line fetches My.Forms.FIRMA_BILGILERI again and
            ' passes that to ActivityTable.
            companyInfo = ElleFen.AddinScopeCommandManager.nextVersion
            Dim formResult As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FIRMA_BILGILERI)
        End If
    End Sub
    ''' <summary>
    ''' Runs with no check. The KILIT_AC default form goes to ElleFen.ContextInfo.SplitMenu first,
    ''' and only afterwards is this ANA form passed to ElleFen.FileProviderConditionTable.SplitMenu.
    ''' </summary>
    Private Sub OpenStream(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.ContextInfo.SplitMenu(My.Forms.KILIT_AC)
        ElleFen.FileProviderConditionTable.SplitMenu(Me)
    End Sub
    ''' <summary>
    ''' Shares its shape with JoinMenu, BuildWindow, ViewIcon, InsertMenu, EnableProcess, DeletePane
    ''' and SaveWindow. A handler-specific getter takes an object from this form, and
    ''' ElleFen.AssemblySettings.SplitMenu acts on it with no check beforehand.
    ''' </summary>
    Private Sub DisableCommand(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.TreeNodeListPartitionSettings.SplitMenu(Me))
    End Sub
    Private Sub ClearActivator(ByVal e As Object, ByVal m As EventArgs)
        ' Continues only when the three-argument ElleFen.PartitionTable.SplitMenu call returns a
        ' value equal to ElleFen.IconSet.SplitMenu(355160); any other result ends the handler with
        ' nothing done.
        If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(528841), ElleFen.IconSet.SplitMenu(355156), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(355160) Then
            ' ElleFen.SelectionLoader.dog.HER_KAPANISTA_YEDEKLE decides whether doh goes to
            ' ProcessResolverPartitionSettings.SplitMenu, the same routine ExtractStore calls.
            ' MANUELYEDEKLE is not set here, so doh carries whatever value it last had, including
            ' one left by an earlier ExtractStore.
            If ElleFen.SelectionLoader.dog.HER_KAPANISTA_YEDEKLE Then
                ElleFen.ProcessResolverPartitionSettings.SplitMenu(ElleFen.SelectionLoader.doh)
            End If
            ' VectorTree and then DriveProvider run on every confirmed path, after the optional
            ' doh call.
            ElleFen.VectorTree.SplitMenu()
            ElleFen.DriveProvider.SplitMenu()
        End If

    End Sub
    Private Sub JoinMenu(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.AssemblyTablePartitionSettings.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Opens KULLANICI_HESAPLARI directly, with no PaneManagerPartitionSettings call and no flag
    ''' check.
    ''' </summary>
    Private Sub ListRegistry(ByVal e As Object, ByVal m As EventArgs)
        Dim formResult As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KULLANICI_HESAPLARI)

    End Sub
    Private Sub BuildWindow(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.DatabaseSetPartitionSettings.SplitMenu(Me))
    End Sub
    Private Sub ViewIcon(ByVal e As Object, ByVal m As EventArgs)

        ElleFen.AssemblySettings.SplitMenu(ElleFen.ComponentSitePartitionSettings.SplitMenu(Me))
    End Sub
    Private Sub InsertMenu(ByVal e As Object, ByVal m As EventArgs)

        ElleFen.AssemblySettings.SplitMenu(ElleFen.SymbolStackPartitionSettings.SplitMenu(Me))
    End Sub
    Private Sub RegisterTextFile(ByVal e As Object, ByVal m As EventArgs)
    End Sub
    Private Sub EnableProcess(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.AspectStackPartitionSettings.SplitMenu(Me))
    End Sub
    Private Sub DeletePane(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.TemplateQueuePartitionSettings.SplitMenu(Me))
    End Sub
    Private Sub ReducePciture(ByVal e As Object, ByVal m As EventArgs)

        ' ComponentDictionary.SplitMenu is passed through ToolboxSite and BuilderScope to give a
        ' Boolean, which is mapped to 1 or 0 and compared with an IconSet value. On a match the
        ' handler returns before dme is read or any control is touched.
        If If(ElleFen.BuilderScope.SplitMenu(ElleFen.ToolboxSite.SplitMenu(ElleFen.ComponentDictionary.SplitMenu)), 1, 0) = ElleFen.IconSet.SplitMenu(355164) Then
            Exit Sub
        End If
        Dim Konum As Boolean = ElleFen.PartitionTokenPartitionSettings.SplitMenu(dme)
        ' The IconSet value is converted with CBool to fill the Boolean argument passed with the
        ' object ConditionOptionsPartitionSettings takes from this form.
        ElleFen.DeploymentHelper.SplitMenu(ElleFen.ConditionOptionsPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(355168)))
    End Sub
    ''' <summary>
    ''' Template shared by EnableToolbar, UnregisterMethod, RebuildMethod, ListPackage,
    ''' IncreaseSelection and CheckDatabase. Each passes dlx to PaneManagerPartitionSettings, then
    ''' runs a handler-specific check on ElleFen.SelectionLoader.dof. If the check's Boolean, as 1
    ''' or 0, equals the IconSet value, PartitionTable.SplitMenu is called and the form stays
    ''' closed. Otherwise the handler's form, here STOK_ANA, opens through ActivityTable.
    ''' </summary>
    Private Sub DisposeConnection(ByVal e As Object, ByVal m As EventArgs)
        ' This call comes before the check, so it runs whether or not the form is opened.
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.SymbolDesignerPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355208) Then
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529488), ElleFen.IconSet.SplitMenu(355212), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.STOK_ANA)
        End If
    End Sub
    Private Sub EnableToolbar(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.NetworkResolverPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355216) Then
            ' The NodeService key 529557 passed first here is also used by ListPackage,
            ' IncreaseSelection and CheckDatabase, so whatever it yields is shared by all four.
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529557), ElleFen.IconSet.SplitMenu(355220), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_ANA)
        End If
    End Sub

    ''' <summary>
    ''' Differs from DisposeConnection only in its check (ServerSerializerPartitionSettings), its
    ''' keys and the KASA_ANA form.
    ''' </summary>
    Private Sub UnregisterMethod(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.ServerSerializerPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355224) Then
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529622), ElleFen.IconSet.SplitMenu(355228), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASA_ANA)
        End If
    End Sub
    Private Sub ConnectGroup(ByVal e As Object, ByVal m As EventArgs)

    End Sub
    ''' <summary>
    ''' Differs from DisposeConnection only in its check (DomainListPartitionSettings), its keys and
    ''' the BANKA_ANA form.
    ''' </summary>
    Private Sub RebuildMethod(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.DomainListPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355232) Then
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529697), ElleFen.IconSet.SplitMenu(355236), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_ANA)
        End If
    End Sub


    ''' <summary>
    ''' Uses EditorDesignerPartitionSettings as its check and opens CEK_SENET_ANA; otherwise it
    ''' follows DisposeConnection.
    ''' </summary>
    Private Sub ListPackage(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.EditorDesignerPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355240) Then
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529557), ElleFen.IconSet.SplitMenu(355244), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_ANA)
        End If
    End Sub
    ''' <summary>
    ''' Passes dlx to PaneManagerPartitionSettings like the guarded handlers but opens ISLEMLER_ANA
    ''' without any check on ElleFen.SelectionLoader.dof.
    ''' </summary>
    Private Sub AllocateView(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.ISLEMLER_ANA)
    End Sub

    ''' <summary>
    ''' Uses AssistantHelperToolboxLayout as its check and opens FATURA_ANA; otherwise it follows
    ''' DisposeConnection.
    ''' </summary>
    Private Sub IncreaseSelection(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.AssistantHelperToolboxLayout.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355248) Then
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529557), ElleFen.IconSet.SplitMenu(355252), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FATURA_ANA)
        End If
    End Sub
    Private Sub ClearContext()
    End Sub
    Private Sub UncheckMenuItem(ByVal e As Object, ByVal m As EventArgs)
        ' PageInvoker combines ElleFen.QueueContext.SplitMenu() with a NodeService key.
        ' ReferenceEditor then takes that result plus three IconSet values, the first converted to
        ' Short and the second to Boolean to fit its parameters, and its Integer result goes into
        ' processId.
        Dim processId As Integer = ElleFen.ReferenceEditor.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(241465)), CShort(ElleFen.IconSet.SplitMenu(355256)), CBool(ElleFen.IconSet.SplitMenu(355260)), ElleFen.IconSet.SplitMenu(355264))
    End Sub
    Private Sub SaveWindow(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.DiskContextPartitionSettings.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Applies one rule to five independent value pairs on dlx, each governed by its own
    ''' *_DONGUARTIR flag. A getter reads the current number, and a setter stores that number plus
    ''' or minus an IconSet step. One flag never affects another pair.
    ''' </summary>
    Private Sub UpdateEmulator(ByVal e As Object, ByVal m As EventArgs)
        If dlx.KRITIKSTOKBACKCOLOR_DONGUARTIR Then
            ' Worked case: if NetworkDictionaryPartitionSettings returns 10 for dlx and the added
            ' IconSet value is 5, IconAttributePartitionSettings receives 15.
            ElleFen.IconAttributePartitionSettings.SplitMenu(dlx, ElleFen.NetworkDictionaryPartitionSettings.SplitMenu(dlx) + ElleFen.IconSet.SplitMenu(355268))
        ElseIf If(dlx.KRITIKSTOKBACKCOLOR_DONGUARTIR, 1, 0) = ElleFen.IconSet.SplitMenu(355272) Then
            ' Reached only when KRITIKSTOKBACKCOLOR_DONGUARTIR is False, so the If yields 0 and
            ' the subtraction runs only if ElleFen.IconSet.SplitMenu(355272) equals 0. With getter
            ' 10 and step 5, the setter receives 5.
            ElleFen.IconAttributePartitionSettings.SplitMenu(dlx, ElleFen.NetworkDictionaryPartitionSettings.SplitMenu(dlx) - ElleFen.IconSet.SplitMenu(355276))
        End If
        ' Same rule for FATURADURUMBACKCOLOR_DONGUARTIR, with ReferenceProviderPartitionSettings
        ' as getter and ControlStackPartitionSettings as setter.
        If dlx.FATURADURUMBACKCOLOR_DONGUARTIR Then
            ElleFen.ControlStackPartitionSettings.SplitMenu(dlx, ElleFen.ReferenceProviderPartitionSettings.SplitMenu(dlx) + ElleFen.IconSet.SplitMenu(355280))
        ElseIf If(dlx.FATURADURUMBACKCOLOR_DONGUARTIR, 1, 0) = ElleFen.IconSet.SplitMenu(355284) Then
            ElleFen.ControlStackPartitionSettings.SplitMenu(dlx, ElleFen.ReferenceProviderPartitionSettings.SplitMenu(dlx) - ElleFen.IconSet.SplitMenu(355288))
        End If
        ' Same rule for YEDEKLEMEBACKCOLOR_DONGUARTIR, with ViewResolverPartitionSettings as
        ' getter and DriveInfoPartitionSettings as setter.
        If dlx.YEDEKLEMEBACKCOLOR_DONGUARTIR Then
            ElleFen.DriveInfoPartitionSettings.SplitMenu(dlx, ElleFen.ViewResolverPartitionSettings.SplitMenu(dlx) + ElleFen.IconSet.SplitMenu(355292))
        ElseIf If(dlx.YEDEKLEMEBACKCOLOR_DONGUARTIR, 1, 0) = ElleFen.IconSet.SplitMenu(355296) Then
            ElleFen.DriveInfoPartitionSettings.SplitMenu(dlx, ElleFen.ViewResolverPartitionSettings.SplitMenu(dlx) - ElleFen.IconSet.SplitMenu(355300))
        End If
        ' Same rule for CEKSENETVADEBACKCOLOR_DONGUARTIR, with ViewSitePartitionSettings as getter
        ' and ConfigManagerPartitionSettings as setter.
        If dlx.CEKSENETVADEBACKCOLOR_DONGUARTIR Then
            ElleFen.ConfigManagerPartitionSettings.SplitMenu(dlx, ElleFen.ViewSitePartitionSettings.SplitMenu(dlx) + ElleFen.IconSet.SplitMenu(355304))
        ElseIf If(dlx.CEKSENETVADEBACKCOLOR_DONGUARTIR, 1, 0) = ElleFen.IconSet.SplitMenu(355308) Then
            ElleFen.ConfigManagerPartitionSettings.SplitMenu(dlx, ElleFen.ViewSitePartitionSettings.SplitMenu(dlx) - ElleFen.IconSet.SplitMenu(355312))
        End If
        ' Same rule for GIDERLERKONTROLBACKCOLOR_DONGUARTIR, with PathContextPartitionSettings as
        ' getter and BookmarkInvokerPartitionSettings as setter.
        If dlx.GIDERLERKONTROLBACKCOLOR_DONGUARTIR Then
            ElleFen.BookmarkInvokerPartitionSettings.SplitMenu(dlx, ElleFen.PathContextPartitionSettings.SplitMenu(dlx) + ElleFen.IconSet.SplitMenu(355316))
        ElseIf If(dlx.GIDERLERKONTROLBACKCOLOR_DONGUARTIR, 1, 0) = ElleFen.IconSet.SplitMenu(355320) Then
            ElleFen.BookmarkInvokerPartitionSettings.SplitMenu(dlx, ElleFen.PathContextPartitionSettings.SplitMenu(dlx) - ElleFen.IconSet.SplitMenu(355324))
        End If

    End Sub
    Private Sub ReplaceDeployment(ByVal e As Object, ByVal m As EventArgs)


        ' DriveHelper reads a state from the OutlineFactory control. In the first state,
        ' ProcessTree sets that control and DeploymentConverter gives its ConnectionSerializer
        ' partner IconHelper's value. DriveHelper is called again for the ElseIf, so it runs twice
        ' when this test fails.
        If ElleFen.DriveHelper.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355328) Then
            ElleFen.ProcessTree.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355332))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConnectionSerializer.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
        ElseIf ElleFen.DriveHelper.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355336) Then
            ' In the second state, each of the StreamSerializer, GroupLayout and PaneStream
            ' controls that matches its own IconSet value is set the same way. Its partner
            ' (PaneInfo, TreeNodeQueue or ConditionEditor) receives IconHelper's value. These
            ' tests are independent, so anywhere from none to all three fire.
            If ElleFen.DriveHelper.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355340) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355344))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.PaneInfo.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355348) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355352))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.TreeNodeQueue.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.PaneStream.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355356) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.PaneStream.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355360))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConditionEditor.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            ' Only after the others is the OutlineFactory control set, with its partner receiving
            ' PackageSetPartitionSettings' value rather than IconHelper's.
            ElleFen.ProcessTree.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355364))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConnectionSerializer.SplitMenu(Me), ElleFen.PackageSetPartitionSettings.SplitMenu())
        Else
            ' A state matching neither IconSet value leaves every control as it was.
            Exit Sub
        End If


    End Sub
    Private Sub RemoveSolution(ByVal e As Object, ByVal m As EventArgs)


        ' Same switch as ReplaceDeployment, centred on the ReferenceSerializer control and its
        ' ComponentSet partner. In the second state it tests the StreamSerializer, OutlineFactory
        ' and PaneStream controls.
        If ElleFen.DriveHelper.SplitMenu(ElleFen.ReferenceSerializer.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355368) Then
            ElleFen.ProcessTree.SplitMenu(ElleFen.ReferenceSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355372))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.ComponentSet.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
        ElseIf ElleFen.DriveHelper.SplitMenu(ElleFen.ReferenceSerializer.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355376) Then
            If ElleFen.DriveHelper.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355380) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355384))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.PaneInfo.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355388) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355392))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConnectionSerializer.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.PaneStream.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355396) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.PaneStream.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355400))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConditionEditor.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            ' The ReferenceSerializer control and its ComponentSet partner are set last, so they
            ' end with PackageSetPartitionSettings' value.
            ElleFen.ProcessTree.SplitMenu(ElleFen.ReferenceSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355404))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.ComponentSet.SplitMenu(Me), ElleFen.PackageSetPartitionSettings.SplitMenu())
        Else
            Exit Sub
        End If


    End Sub
    Private Sub CopySolution(ByVal e As Object, ByVal m As EventArgs)


        ' Same switch as ReplaceDeployment, centred on the GroupLayout control and its
        ' TreeNodeQueue partner. In the second state it tests the StreamSerializer, OutlineFactory
        ' and PaneStream controls.
        If ElleFen.DriveHelper.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355408) Then
            ElleFen.ProcessTree.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355412))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.TreeNodeQueue.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
        ElseIf ElleFen.DriveHelper.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355416) Then
            If ElleFen.DriveHelper.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355420) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355424))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.PaneInfo.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355428) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355432))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConnectionSerializer.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.PaneStream.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(355436) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.PaneStream.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355440))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConditionEditor.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            ' The GroupLayout control and its TreeNodeQueue partner are set after the three
            ' optional ones, so they end with PackageSetPartitionSettings' value.
            ElleFen.ProcessTree.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(355444))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.TreeNodeQueue.SplitMenu(Me), ElleFen.PackageSetPartitionSettings.SplitMenu())
        Else
            Exit Sub
        End If

    End Sub
    Private Sub ExtractStore(ByVal e As Object, ByVal m As EventArgs)
        ' MANUELYEDEKLE is set on doh before doh is handed to ProcessResolverPartitionSettings, so
        ' that call sees it. Nothing in this class sets it back, so a later ClearActivator passes
        ' doh with the same value.
        ElleFen.SelectionLoader.doh.MANUELYEDEKLE = CBool(ElleFen.IconSet.SplitMenu(355448))
        ElleFen.ProcessResolverPartitionSettings.SplitMenu(ElleFen.SelectionLoader.doh)
    End Sub
    ''' <summary>
    ''' Uses ImageManagerPartitionSettings as its check and opens IRSALIYE_ANA; otherwise it follows
    ''' DisposeConnection.
    ''' </summary>
    Private Sub CheckDatabase(ByVal e As Object, ByVal m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        If If(ElleFen.ImageManagerPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(355452) Then
            Dim result As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529557), ElleFen.IconSet.SplitMenu(355456), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim ev As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.IRSALIYE_ANA)
        End If
    End Sub
End Class
End Namespace
