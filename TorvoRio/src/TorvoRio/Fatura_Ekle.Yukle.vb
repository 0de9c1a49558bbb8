' Prepares the Fatura_Ekle form when ClearContext is raised, in stages that must run in order.
' First it pushes values from ElleFen.IconSet and ElleFen.NodeService into a fixed set of controls
' and calls Fatura_Tipi_Baglant. Then a 0/1 test on ElleFen.ToolboxToken.Duzenleme picks one of
' two paths. One path sets KISALTMA and header values from the Cls_Fatura.Fatura_Tipi held in
' ElleFen.ToolboxToken.nextVersion, then fills the ElleFen.ClientManager control from a loaded
' DataSet. The other path fills that control with a shorter sequence. When Duzenleme is True, the
' record named by ElleFen.ToolboxToken.Fis_ID is reloaded and copied into CARI_ID, CARI_BILGI_1 to
' CARI_BILGI_5 and up to five controls, with queryList written and then read back.
Namespace TorvoRio
    Partial Public Class Fatura_Ekle
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Event handler that prepares the invoice form. Control setup and Fatura_Tipi_Baglant run
        ''' first, then the invoice type and the Duzenleme flag pick what fills the header and
        ''' customer controls. The last line reads ElleFen.ToolboxToken.queryList back from a
        ''' control, so any step that changes that control must stay above it.
        ''' </summary>
        Private Sub ClearContext(ByVal e As Object, ByVal m As EventArgs)
            ' Setting values come from ElleFen.IconSet rather than literals. Where a call ends
            ' in "<> 0", the looked-up integer is turned into a Boolean, so any nonzero value
            ' means True.
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.LineDictionary.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313872) <> 0)
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryHelperToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313876) <> 0)
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.StreamStackToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313880) <> 0)
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.StoreTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313884) <> 0)
            ' These five lines and the five ProcessTree lines after them address the same five
            ' controls in the same order. Each control first gets a MethodHelper value, built by
            ' ElleFen.Deployment from the shared NodeService key 74561 and a per-control
            ' ReadSingle key, and then a ProcessTree value. A control added to this group needs an
            ' entry in both runs.
            ElleFen.MethodHelper.SplitMenu(ElleFen.ProcessCollectionToolboxLayout.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313888)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.StreamServiceToolboxLayout.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313892)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.BookmarkAttributeToolboxLayout.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313896)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.ProcessToolboxLayout.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313900)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.BookmarkLoaderToolboxLayout.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313904)))
            ' This is the second pass over the five controls set just above. Here the value is an
            ' integer from ElleFen.IconSet rather than an ElleFen.Deployment result.
            ElleFen.ProcessTree.SplitMenu(ElleFen.ProcessCollectionToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313908))
            ElleFen.ProcessTree.SplitMenu(ElleFen.StreamServiceToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313912))
            ElleFen.ProcessTree.SplitMenu(ElleFen.BookmarkAttributeToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313916))
            ElleFen.ProcessTree.SplitMenu(ElleFen.ProcessToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313920))
            ElleFen.ProcessTree.SplitMenu(ElleFen.BookmarkLoaderToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313924))
            ' A second group of five controls follows the same MethodHelper-then-ProcessTree
            ' pattern. The one exception is the fifth control, from ElleFen.ViewEventArgs, which
            ' takes its value from ElleFen.ActionManager with a third argument.
            ElleFen.MethodHelper.SplitMenu(ElleFen.ToolbarStream.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313928)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.DiskList.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313932)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.ProcessSerializer.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313936)))
            ElleFen.MethodHelper.SplitMenu(ElleFen.DeploymentAttribute.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313940)))
            ' The third argument is the looked-up integer cast with CType to
            ' System.Drawing.FontStyle. FontStyle is a flags enumeration, so a value such as 3
            ' stands for the combination of Bold (1) and Italic (2) rather than a single style.
            ElleFen.MethodHelper.SplitMenu(ElleFen.ViewEventArgs.SplitMenu(Me), ElleFen.ActionManager.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ReadSingle(313944), CType(ElleFen.IconSet.SplitMenu(313948), System.Drawing.FontStyle)))
            ' These are the ProcessTree values for the second group, in the same order as the
            ' MethodHelper calls above.
            ElleFen.ProcessTree.SplitMenu(ElleFen.ToolbarStream.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313952))
            ElleFen.ProcessTree.SplitMenu(ElleFen.DiskList.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313956))
            ElleFen.ProcessTree.SplitMenu(ElleFen.ProcessSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313960))
            ElleFen.ProcessTree.SplitMenu(ElleFen.DeploymentAttribute.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313964))
            ElleFen.ProcessTree.SplitMenu(ElleFen.ViewEventArgs.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313968))
            ' The OutlineCollection control gets a Boolean flag in the same way as the first four
            ' controls of the handler.
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.OutlineCollection.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313972) <> 0)
            ' ElleFen.SelectionLoader.dor is applied to the control returned by ElleFen.GroupInfo.
            ' That same control is read again after the mode branches, by
            ' ElleFen.DockingPaneInvoker and by ElleFen.ActivitySerializer, so this setup has to
            ' come before both.
            ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, ElleFen.GroupInfo.SplitMenu(Me))
            ' Fatura_Tipi_Baglant runs after all control settings above and before any lookup list
            ' is loaded.
            Fatura_Tipi_Baglant()

            ' If(Duzenleme, 1, 0) turns the Boolean into 1 or 0 so it can be compared with the
            ' integer from ElleFen.IconSet. If that lookup returns anything other than 0 or 1,
            ' this branch never runs.
            If If(ElleFen.ToolboxToken.Duzenleme, 1, 0) = ElleFen.IconSet.SplitMenu(313976) Then
                ' queryList is overwritten before the StoreSettings call below only in this case.
                ' Otherwise that call receives whatever queryList already held when the handler
                ' started.
                ElleFen.ToolboxToken.queryList = ElleFen.IconSet.SplitMenu(313980) <> 0
            End If

            ' This reads ElleFen.ToolboxToken.queryList, which may have been set just above, so
            ' the assignment at 39 must stay before this call.
            ElleFen.OptionsQueue.SplitMenu(ElleFen.StoreSettings.SplitMenu(Me), ElleFen.ToolboxToken.queryList)

            ' drItm is assigned from dsEAlan inside whichever branch runs, and it is read only
            ' within that same branch.
            Dim drItm As DataRow
            ' dsEAlan starts as the result of ElleFen.SymbolScope.SplitMenu(). Both branches below
            ' replace it with the ElleFen.BuilderSettings load before reading it.
            Dim dsEAlan As DataSet = ElleFen.SymbolScope.SplitMenu()

            ' Duzenleme becomes 1 or 0 and is compared with a lookup. For example, with Duzenleme
            ' True (1) and a lookup result of 1, the header block runs; a result of 0 or 2 sends
            ' control to the Else block. Later tests of this form each do their own lookup, so
            ' their outcomes need not match this one.
            If If(ElleFen.ToolboxToken.Duzenleme, 1, 0) = ElleFen.IconSet.SplitMenu(313984) Then
                ' Eight Cls_Fatura.Fatura_Tipi cases are handled, and each runs the same four
                ' steps with different keys. First, an ElleFen.PartitionScope value goes to the
                ' ActivatorSerializer control. Next, KISALTMA is set. Then the ConnectionHelper
                ' control gets the value a *PartitionSettings type returns for
                ' My.Resources.Culture, and ElleFen.ActivitySerializer runs on that control. If
                ' nextVersion matches no case, none of this runs and KISALTMA keeps its previous
                ' value.
                Select Case ElleFen.ToolboxToken.nextVersion
                    ' KISALTMA comes from NodeService key 75783 for Mal_Alis_Faturasi,
                    ' Alinan_Hizmet_Faturasi and Mal_Alis_Iade_Faturasi, and from key 75851 for
                    ' the other five types. Changing the key in one case therefore affects only
                    ' that type. A type with no Case here leaves KISALTMA unset by this handler.
                    Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223885))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75783)
                        ' The ConnectionHelper source differs by type.
                        ' DialogLoaderPartitionSettings serves this case, Alinan_Hizmet_Faturasi
                        ' and Verilen_Hizmet_Faturasi. SolutionConverterPartitionSettings serves
                        ' Toptan_Satis_Faturasi and Perakende_satis_Faturasi.
                        ' MemoryCollectionPartitionSettings serves Mal_Alis_Iade_Faturasi, and
                        ' DirectoryScopePartitionSettings serves Toptan_Satis_Iade_Faturasi and
                        ' Perakende_Satis_Iade_Faturasi.
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.DialogLoaderPartitionSettings.SplitMenu(My.Resources.Culture))
                        ' ActivitySerializer is called only after the ConnectionHelper control has
                        ' received its new value, and odak keeps its Boolean result.
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    ' Example: with nextVersion = Toptan_Satis_Faturasi, the ActivatorSerializer
                    ' control gets NodeService key 224321, KISALTMA gets key 75851, and the
                    ' ConnectionHelper control gets SolutionConverterPartitionSettings for
                    ' My.Resources.Culture.
                    Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(224321))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75851)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.SolutionConverterPartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    Case Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(224062))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75851)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.SolutionConverterPartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    Case Cls_Fatura.Fatura_Tipi.Alinan_Hizmet_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(236360))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75783)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.DialogLoaderPartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    Case Cls_Fatura.Fatura_Tipi.Verilen_Hizmet_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(236405))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75851)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.DialogLoaderPartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(224550))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75783)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.MemoryCollectionPartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    ' Toptan_Satis_Iade_Faturasi and Perakende_Satis_Iade_Faturasi share
                    ' DirectoryScopePartitionSettings and KISALTMA key 75851. They differ only in
                    ' the PartitionScope key, 225086 versus 224777.
                    Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(225086))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75851)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.DirectoryScopePartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                    Case Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me), ElleFen.NodeService.SplitMenu(224777))
                        KISALTMA = ElleFen.NodeService.SplitMenu(75851)
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me), ElleFen.DirectoryScopePartitionSettings.SplitMenu(My.Resources.Culture))
                        Dim odak As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                End Select
                ' This runs after the Select Case, so ElleFen.OptionsTable reads the
                ' ActivatorSerializer control as the matching case just set it. When no case
                ' matched, it reads whatever that control held before.
                ElleFen.NodeResolver.SplitMenu(Me, ElleFen.OptionsTable.SplitMenu(ElleFen.ActivatorSerializer.SplitMenu(Me)))
                ' The same load and fill is repeated at 112 to 120 only in the other mode, so the
                ' selection made below stays in place in this one.
                dsEAlan = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(341745))
                ' drItm is produced from a table of dsEAlan chosen by a lookup. It must exist
                ' before the next call, which receives it together with another table of the same
                ' DataSet and a third looked-up value.
                drItm = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(313988)))
                ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(313992))), drItm, ElleFen.IconSet.SplitMenu(313996))
                ' The two DomainInfo calls use NodeService keys 8725 and 8740, then 8743. Keys
                ' 8725 and 8743 are passed again right after, as the ElleFen.PackageStack and
                ' ElleFen.DomainSettings values for the ClientManager control.
                ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314000))), ElleFen.IconSet.SplitMenu(314004)), ElleFen.NodeService.SplitMenu(8725), ElleFen.NodeService.SplitMenu(8740))
                ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314008))), ElleFen.IconSet.SplitMenu(314012)), ElleFen.NodeService.SplitMenu(8743), "")
                ' ConnectionSet gives the ClientManager control a table of dsEAlan before
                ' DomainSettings and PackageStack are applied to it. The control's value is chosen
                ' only after those three steps.
                ElleFen.ConnectionSet.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314016)))
                ElleFen.DomainSettings.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8743))
                ElleFen.PackageStack.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8725))
                ' There are three ways to set the ClientManager control. ElleFen.Line with a
                ' looked-up value is used when this Duzenleme test matches, CARI_ID when it passes
                ' both comparisons, and ElleFen.ToolboxToken.firstCaption otherwise. CARI_ID here
                ' is whatever the form field held on entry, because this handler assigns it only
                ' further down.
                If If(ElleFen.ToolboxToken.Duzenleme, 1, 0) = ElleFen.IconSet.SplitMenu(314020) Then
                    ElleFen.Line.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.IconSet.SplitMenu(314024))
                ElseIf CARI_ID > ElleFen.IconSet.SplitMenu(314028) And CARI_ID = ElleFen.IconSet.SplitMenu(314032) Then
                    ElleFen.PluginDictionary.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), CARI_ID)
                Else
                    ElleFen.PluginDictionary.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.ToolboxToken.firstCaption)
                End If
                ' ActivitySerializer runs on the ConnectionHelper control again, now after the
                ' ClientManager control has its value, and odakCari holds the result.
                Dim odakCari As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ConnectionHelper.SplitMenu(Me))
                ' Each of these three lines reads a value from a control through
                ' ElleFen.TextFileService and passes it with a per-line lookup through
                ' ComponentHelper and Selection. The result is written back to the same control,
                ' so what each control ends with depends on what it held before this line.
                ElleFen.ClientEventArgs.SplitMenu(ElleFen.PluginToken.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(314036))))
                ElleFen.ClientEventArgs.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(314040))))
                ElleFen.ClientEventArgs.SplitMenu(ElleFen.MethodType.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.MethodType.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(314044))))
            Else

            ' The Else path loads the same DataSet as the header path, by NodeService key 341745,
            ' but it skips the per-type header values and OptionsTable step.
            dsEAlan = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(341745))
            ' ClientManager first gets ElleFen.FormCollectionPartitionSettings.nextVersion, and a
            ' few lines down it gets a table from dsEAlan. ConnectionSet therefore runs twice in
            ' this path, and only the later call follows the DataSet load.
            ElleFen.ConnectionSet.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.FormCollectionPartitionSettings.nextVersion)
            ' This is the same drItm, DomainInfo and ClientManager sequence as in the header path,
            ' but with its own lookup keys. The two paths can therefore be adjusted separately.
            drItm = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314048)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314052))), drItm, ElleFen.IconSet.SplitMenu(314056))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314060))), ElleFen.IconSet.SplitMenu(314064)), ElleFen.NodeService.SplitMenu(8725), ElleFen.NodeService.SplitMenu(8740))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314068))), ElleFen.IconSet.SplitMenu(314072)), ElleFen.NodeService.SplitMenu(8743), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsEAlan), ElleFen.IconSet.SplitMenu(314076)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8743))
            ElleFen.PackageStack.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8725))
            ' This mirrors 100 for the other mode, after the control was filled at 118. Moving
            ' it above 118 would act on the earlier contents.
            ElleFen.Line.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.IconSet.SplitMenu(314080))
            End If

            ' This is a separate Duzenleme test. BOS_SATIR_EKLE is assigned only when it matches,
            ' so otherwise the field keeps its earlier value. satirSayisi holds the integer
            ' returned by ElleFen.StoreDictionary for the GroupInfo control, taken through
            ' ElleFen.DockingPaneInvoker.
            If If(ElleFen.ToolboxToken.Duzenleme, 1, 0) = ElleFen.IconSet.SplitMenu(314084) Then
                Dim satirSayisi As Integer = ElleFen.StoreDictionary.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)))
                BOS_SATIR_EKLE = ElleFen.IconSet.SplitMenu(314088) <> 0
            End If

            ' This runs in both modes, after the header branches, on the GroupInfo control that
            ' ElleFen.ActivityLayoutConditionTable set up near the top.
            Dim odakGrid As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))

            ' This test uses Duzenleme directly, unlike the 0/1 comparisons above. The block runs
            ' whenever Duzenleme is True, whatever the ElleFen.IconSet lookups return.
            If ElleFen.ToolboxToken.Duzenleme Then
                ' ds is first created by ElleFen.SymbolScope and then replaced by the Fis_ID load.
                ' Only the loaded DataSet is read afterwards.
                Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' ds and dsFTB are both loaded by ElleFen.ToolboxToken.Fis_ID. Fis_ID must
                ' already identify the record being edited before this block runs.
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(491921), ElleFen.DeviceResolver.SplitMenu(ElleFen.ToolboxToken.Fis_ID)))
                Dim dsFTB As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' dsFTB is loaded with ElleFen.StubList from NodeService key 236216, the Fis_ID
                ' value and key 2067. Its field 59733 is what dsCari is loaded from in two of the
                ' three paths below.
                dsFTB = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(236216), ElleFen.DeviceResolver.SplitMenu(ElleFen.ToolboxToken.Fis_ID), ElleFen.NodeService.SplitMenu(2067)))
                ' Three paths follow. If this field of ds matches the lookup, values come from
                ' dsFTB and then dsCari. Otherwise a second test on ds decides between taking
                ' values from ds itself and loading dsCari from dsFTB as in the first path. All
                ' three paths set CARI_ID and CARI_BILGI_1 to CARI_BILGI_5, and each has five
                ' conditional control fills.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314092)))) = ElleFen.IconSet.SplitMenu(314096) Then
                    ' In this path StreamTree gets its value from dsFTB field 92376. The second
                    ' path takes it from ds field 108243 instead.
                    ElleFen.DialogEditor.SplitMenu(ElleFen.StreamTree.SplitMenu(Me), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFTB), ElleFen.IconSet.SplitMenu(314100))), ElleFen.IconSet.SplitMenu(314104)), ElleFen.NodeService.SplitMenu(92376))))
                    ' CARI_ID is assigned here from dsFTB field 59733 and again a few lines later
                    ' from dsCari field 8725. After this path, CARI_ID holds the dsCari value.
                    CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFTB), ElleFen.IconSet.SplitMenu(314108))), ElleFen.IconSet.SplitMenu(314112)), ElleFen.NodeService.SplitMenu(59733)))
                    ' Unlike the other two paths, this one does not call ElleFen.PluginDictionary
                    ' on the ClientManager control. That control keeps the value set in the header
                    ' branch.
                    Dim dsCari As DataSet = ElleFen.SymbolScope.SplitMenu()
                    ' dsCari is loaded with ElleFen.LineManager from key 492046 and dsFTB field
                    ' 59733. It depends on dsFTB directly, not on the CARI_ID value set just
                    ' above.
                    dsCari = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(492046), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFTB), ElleFen.IconSet.SplitMenu(314116))), ElleFen.IconSet.SplitMenu(314120)), ElleFen.NodeService.SplitMenu(59733)))))
                    CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314124))), ElleFen.IconSet.SplitMenu(314128)), ElleFen.NodeService.SplitMenu(8725)))
                    ' CARI_BILGI_1 to CARI_BILGI_5 read fields 8743, 9005, 9116, 9171 and 9208
                    ' through the same table and row lookups of dsCari.
                    CARI_BILGI_1 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314132))), ElleFen.IconSet.SplitMenu(314136)), ElleFen.NodeService.SplitMenu(8743)))
                    CARI_BILGI_2 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314140))), ElleFen.IconSet.SplitMenu(314144)), ElleFen.NodeService.SplitMenu(9005)))
                    CARI_BILGI_3 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314148))), ElleFen.IconSet.SplitMenu(314152)), ElleFen.NodeService.SplitMenu(9116)))
                    CARI_BILGI_4 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314156))), ElleFen.IconSet.SplitMenu(314160)), ElleFen.NodeService.SplitMenu(9171)))
                    CARI_BILGI_5 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314164))), ElleFen.IconSet.SplitMenu(314168)), ElleFen.NodeService.SplitMenu(9208)))
                    ' Each of these five tests turns ElleFen.NodeProvider's result for one field
                    ' into 1 or 0 and compares it with a lookup. On a match, that same field is
                    ' written into one control: 8743 to FileConverterToolboxLayout, 9005 to
                    ' ControlScope, 9116 to DeviceService, 9171 to MenuItemCollection and 9208 to
                    ' Deployment. Example: if field 9005 gives False (0) and the lookup is 0,
                    ' ControlScope is set; if the lookup is 1, it is left alone.
                    If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314172))), ElleFen.IconSet.SplitMenu(314176)), ElleFen.NodeService.SplitMenu(8743)))), 1, 0) = ElleFen.IconSet.SplitMenu(314180) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FileConverterToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314184))), ElleFen.IconSet.SplitMenu(314188)), ElleFen.NodeService.SplitMenu(8743))))
                    End If
                    If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314192))), ElleFen.IconSet.SplitMenu(314196)), ElleFen.NodeService.SplitMenu(9005)))), 1, 0) = ElleFen.IconSet.SplitMenu(314200) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ControlScopeToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314204))), ElleFen.IconSet.SplitMenu(314208)), ElleFen.NodeService.SplitMenu(9005))))
                    End If
                    If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314212))), ElleFen.IconSet.SplitMenu(314216)), ElleFen.NodeService.SplitMenu(9116)))), 1, 0) = ElleFen.IconSet.SplitMenu(314220) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeviceServiceToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314224))), ElleFen.IconSet.SplitMenu(314228)), ElleFen.NodeService.SplitMenu(9116))))
                    End If
                    If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314232))), ElleFen.IconSet.SplitMenu(314236)), ElleFen.NodeService.SplitMenu(9171)))), 1, 0) = ElleFen.IconSet.SplitMenu(314240) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemCollectionToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314244))), ElleFen.IconSet.SplitMenu(314248)), ElleFen.NodeService.SplitMenu(9171))))
                    End If
                    If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314252))), ElleFen.IconSet.SplitMenu(314256)), ElleFen.NodeService.SplitMenu(9208)))), 1, 0) = ElleFen.IconSet.SplitMenu(314260) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeploymentToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314264))), ElleFen.IconSet.SplitMenu(314268)), ElleFen.NodeService.SplitMenu(9208))))
                    End If
                Else
                    ' In the second path ds itself supplies the values, and its StreamTree value
                    ' comes from ds field 108243.
                    ElleFen.DialogEditor.SplitMenu(ElleFen.StreamTree.SplitMenu(Me), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314272))), ElleFen.IconSet.SplitMenu(314276)), ElleFen.NodeService.SplitMenu(108243))))
                    ' The test passes ds field 8725 through ElleFen.ReferenceHelper and
                    ' ElleFen.EditorSettings twice, once with key 8740 and once with Nothing, each
                    ' with its own looked-up flag. ElleFen.BitmapLayout combines both results and
                    ' ElleFen.WindowToken decides. Key 8740 is the same one paired with 8725 in
                    ' the DomainInfo calls above.
                    If ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314280))), ElleFen.IconSet.SplitMenu(314284)), ElleFen.NodeService.SplitMenu(8725)), ElleFen.NodeService.SplitMenu(8740), ElleFen.IconSet.SplitMenu(314288) <> 0)), ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314292))), ElleFen.IconSet.SplitMenu(314296)), ElleFen.NodeService.SplitMenu(8725)), Nothing, ElleFen.IconSet.SplitMenu(314300) <> 0)))) Then
                        ' In this path the ClientManager control, through NodeInfo, and CARI_ID,
                        ' through NetworkQueue, are both derived from ds field 8725.
                        ElleFen.PluginDictionary.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314304))), ElleFen.IconSet.SplitMenu(314308)), ElleFen.NodeService.SplitMenu(8725))))
                        CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314312))), ElleFen.IconSet.SplitMenu(314316)), ElleFen.NodeService.SplitMenu(8725)))
                        CARI_BILGI_1 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314320))), ElleFen.IconSet.SplitMenu(314324)), ElleFen.NodeService.SplitMenu(8743)))
                        CARI_BILGI_2 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314328))), ElleFen.IconSet.SplitMenu(314332)), ElleFen.NodeService.SplitMenu(9005)))
                        ' CARI_BILGI_3 reads field 185598 here, where the dsCari paths read 9116.
                        ' The DeviceService test and fill below use the same 185598 field.
                        CARI_BILGI_3 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314336))), ElleFen.IconSet.SplitMenu(314340)), ElleFen.NodeService.SplitMenu(185598)))
                        CARI_BILGI_4 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314344))), ElleFen.IconSet.SplitMenu(314348)), ElleFen.NodeService.SplitMenu(9171)))
                        CARI_BILGI_5 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314352))), ElleFen.IconSet.SplitMenu(314356)), ElleFen.NodeService.SplitMenu(9208)))
                        ' The fills in this path go through ElleFen.ResourceResolver, whereas the
                        ' dsCari paths use ElleFen.Selection. The tests and field-to-control pairs
                        ' match the other paths except for the third.
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314360))), ElleFen.IconSet.SplitMenu(314364)), ElleFen.NodeService.SplitMenu(8743)))), 1, 0) = ElleFen.IconSet.SplitMenu(314368) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FileConverterToolboxLayout.SplitMenu(Me), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314372))), ElleFen.IconSet.SplitMenu(314376)), ElleFen.NodeService.SplitMenu(8743))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314380))), ElleFen.IconSet.SplitMenu(314384)), ElleFen.NodeService.SplitMenu(9005)))), 1, 0) = ElleFen.IconSet.SplitMenu(314388) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ControlScopeToolboxLayout.SplitMenu(Me), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314392))), ElleFen.IconSet.SplitMenu(314396)), ElleFen.NodeService.SplitMenu(9005))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314400))), ElleFen.IconSet.SplitMenu(314404)), ElleFen.NodeService.SplitMenu(185598)))), 1, 0) = ElleFen.IconSet.SplitMenu(314408) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeviceServiceToolboxLayout.SplitMenu(Me), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314412))), ElleFen.IconSet.SplitMenu(314416)), ElleFen.NodeService.SplitMenu(185598))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314420))), ElleFen.IconSet.SplitMenu(314424)), ElleFen.NodeService.SplitMenu(9171)))), 1, 0) = ElleFen.IconSet.SplitMenu(314428) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemCollectionToolboxLayout.SplitMenu(Me), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314432))), ElleFen.IconSet.SplitMenu(314436)), ElleFen.NodeService.SplitMenu(9171))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314440))), ElleFen.IconSet.SplitMenu(314444)), ElleFen.NodeService.SplitMenu(9208)))), 1, 0) = ElleFen.IconSet.SplitMenu(314448) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeploymentToolboxLayout.SplitMenu(Me), ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(314452))), ElleFen.IconSet.SplitMenu(314456)), ElleFen.NodeService.SplitMenu(9208))))
                        End If
                    Else
                        ' In the third path dsCari is loaded from dsFTB with the same keys and
                        ' calls as in the first path. Here, though, the ClientManager control is
                        ' set from dsCari field 8725 before CARI_ID is read from it.
                        Dim dsCari As DataSet = ElleFen.SymbolScope.SplitMenu()
                        dsCari = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(492046), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFTB), ElleFen.IconSet.SplitMenu(314460))), ElleFen.IconSet.SplitMenu(314464)), ElleFen.NodeService.SplitMenu(59733)))))
                        ElleFen.PluginDictionary.SplitMenu(ElleFen.ClientManager.SplitMenu(Me), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314468))), ElleFen.IconSet.SplitMenu(314472)), ElleFen.NodeService.SplitMenu(8725))))
                        CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314476))), ElleFen.IconSet.SplitMenu(314480)), ElleFen.NodeService.SplitMenu(8725)))
                        ' CARI_BILGI_1 to CARI_BILGI_5 use the same field keys as the first path.
                        CARI_BILGI_1 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314484))), ElleFen.IconSet.SplitMenu(314488)), ElleFen.NodeService.SplitMenu(8743)))
                        CARI_BILGI_2 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314492))), ElleFen.IconSet.SplitMenu(314496)), ElleFen.NodeService.SplitMenu(9005)))
                        CARI_BILGI_3 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314500))), ElleFen.IconSet.SplitMenu(314504)), ElleFen.NodeService.SplitMenu(9116)))
                        CARI_BILGI_4 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314508))), ElleFen.IconSet.SplitMenu(314512)), ElleFen.NodeService.SplitMenu(9171)))
                        CARI_BILGI_5 = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314516))), ElleFen.IconSet.SplitMenu(314520)), ElleFen.NodeService.SplitMenu(9208)))
                        ' These are the same five conditional fills as in the first path, with the
                        ' same field-to-control pairs, reading dsCari.
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314524))), ElleFen.IconSet.SplitMenu(314528)), ElleFen.NodeService.SplitMenu(8743)))), 1, 0) = ElleFen.IconSet.SplitMenu(314532) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FileConverterToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314536))), ElleFen.IconSet.SplitMenu(314540)), ElleFen.NodeService.SplitMenu(8743))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314544))), ElleFen.IconSet.SplitMenu(314548)), ElleFen.NodeService.SplitMenu(9005)))), 1, 0) = ElleFen.IconSet.SplitMenu(314552) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ControlScopeToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314556))), ElleFen.IconSet.SplitMenu(314560)), ElleFen.NodeService.SplitMenu(9005))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314564))), ElleFen.IconSet.SplitMenu(314568)), ElleFen.NodeService.SplitMenu(9116)))), 1, 0) = ElleFen.IconSet.SplitMenu(314572) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeviceServiceToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314576))), ElleFen.IconSet.SplitMenu(314580)), ElleFen.NodeService.SplitMenu(9116))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314584))), ElleFen.IconSet.SplitMenu(314588)), ElleFen.NodeService.SplitMenu(9171)))), 1, 0) = ElleFen.IconSet.SplitMenu(314592) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemCollectionToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314596))), ElleFen.IconSet.SplitMenu(314600)), ElleFen.NodeService.SplitMenu(9171))))
                        End If
                        If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314604))), ElleFen.IconSet.SplitMenu(314608)), ElleFen.NodeService.SplitMenu(9208)))), 1, 0) = ElleFen.IconSet.SplitMenu(314612) Then
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeploymentToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(314616))), ElleFen.IconSet.SplitMenu(314620)), ElleFen.NodeService.SplitMenu(9208))))
                        End If
                    End If
                End If
            End If

            ' queryList is read back from the StoreSettings control that received it after
            ' Fatura_Tipi_Baglant. It therefore reflects any change made to that control by the
            ' steps in between, and later code that reads queryList sees that value.
            ElleFen.ToolboxToken.queryList = ElleFen.PcitureContext.SplitMenu(ElleFen.StoreSettings.SplitMenu(Me))
        End Sub

    End Class
End Namespace
