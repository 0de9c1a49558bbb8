' Handles the click on Button_Kaydet by pushing settings from this grid design form into one of
' the application's other forms. It first runs ElleFen.PartitionTable.SplitMenu, whose second
' argument is cast to MsgBoxStyle. If that result, converted with CInt, equals
' IconSet.SplitMenu(256316), the handler does nothing. Otherwise it branches on
' ElleFen.ConditionScope.nextVersion, and each Case addresses one My.Forms default instance such
' as STOK_ANA, CARI_ANA or RAPOR_FATURA_HAREKETLER. Every non-empty branch runs the same five
' steps: a call with SelectionLoader.doz, this form and a Boolean; setting the target form's
' *_GUNCELLE_IZIN flag; ConditionScope.SplitMenu; DriveContextToolboxLayout.SplitMenu(Me); and
' AssemblySettings.SplitMenu.
Namespace TorvoRio
Partial Class FORM_GRID_DIZAYN
    Inherits System.Windows.Forms.Form

    'gerekli tasarımcı değişkeni.

    Private Sub ResolveMenu(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        ' The Then branch is empty, so an equal result ends the handler with every target form
        ' unchanged. CType turns the IconSet value into a MsgBoxStyle before the call, and CInt
        ' turns the call's result into an Integer for the comparison.
        If CInt(ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(432052), CType(ElleFen.IconSet.SplitMenu(256312), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)) = ElleFen.IconSet.SplitMenu(256316) Then
        Else
            ' ConditionScope.nextVersion is evaluated once and then compared with each Case from
            ' top to bottom. The first equal Case runs and the rest are skipped, and VB cases
            ' never fall through. There is no Case Else, so a value that matches no DiskTable
            ' member leaves every form untouched. For example, if nextVersion equals
            ' DiskTable.firstCaption, the first test fails, the STOK_HAREKETLER branch runs, and
            ' later Cases are not tested.
            Select Case ElleFen.ConditionScope.nextVersion
                ' STOK_ANA branch. It shows the five-step order that every non-empty branch
                ' repeats with its own helpers, target form and flag name.
                Case ElleFen.ConditionScope.DiskTable.nextVersion
                    ' The first two arguments are the same in every branch: the shared
                    ' SelectionLoader.doz, and a value got from this form through
                    ' ContextQueueToolboxLayout.SplitMenu. The third comes from "<> 0", so any
                    ' nonzero IconSet result gives True and zero gives False. Only the receiving
                    ' helper and the IconSet argument change from branch to branch.
                    ElleFen.BitmapConverterToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256320) <> 0)
                    ' The flag is written on the shared object
                    ' My.Forms.STOK_ANA. The next two calls in this branch
                    ' receive values derived from that object, so they see the value set here.
                    My.Forms.STOK_ANA.GRID_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256324) <> 0
                    ' The value read from STOK_ANA through NetworkTypeToolboxLayout is passed
                    ' together with ConditionScope.bzh. Each branch passes its own ConditionScope
                    ' member as this second argument.
                    ElleFen.ConditionScope.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA), ElleFen.ConditionScope.bzh)
                    ' This call works on this design form, not on the target form. It is identical
                    ' in every branch and always runs after the target's flag and ConditionScope
                    ' call.
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ' Last step of the branch: a second value derived from STOK_ANA, this time
                    ' through DirectoryScopeToolboxLayout, goes to AssemblySettings.SplitMenu.
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.DirectoryScopeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))
                ' STOK_HAREKETLER branch. Its flag is named STOK_HAREKET_GRID_GUNCELLE_IZIN, not
                ' *_GUNCELLE_IZIN like most targets, so search by the form when changing it.
                Case ElleFen.ConditionScope.DiskTable.firstCaption
                    ElleFen.PaneFactoryToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256328) <> 0)
                    ' Reading My.Forms.STOK_HAREKETLER creates the default instance if none exists
                    ' or the last one was disposed. The flag therefore lands on the instance the
                    ' rest of the program reaches through My.Forms, not on a new form.
                    My.Forms.STOK_HAREKETLER.STOK_HAREKET_GRID_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256332) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.XmlFileOptionsProjectScope.SplitMenu(My.Forms.STOK_HAREKETLER), ElleFen.ConditionScope.firstCaption)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ToolboxProjectScope.SplitMenu(My.Forms.STOK_HAREKETLER))
                ' When nextVersion matches queryList, this Case has no statements. Because VB
                ' cases do not fall through, control leaves the Select without changing any form.
                Case ElleFen.ConditionScope.DiskTable.queryList
                ' CARI_ANA branch. The target is read through My.Forms four times in this branch,
                ' and each read returns the same default instance as long as it is not disposed in
                ' between.
                Case ElleFen.ConditionScope.DiskTable.messageID
                    ElleFen.NetworkAttributeToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256336) <> 0)
                    My.Forms.CARI_ANA.CARI_ANA_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256340) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(My.Forms.CARI_ANA), ElleFen.ConditionScope.messageID)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.AspectSetProjectScope.SplitMenu(My.Forms.CARI_ANA))
                ' CARI_HAREKETLER branch. It uses the same five-step order with
                ' ToolbarEditorConditionTable for the ConditionScope step.
                Case ElleFen.ConditionScope.DiskTable.firstSession
                    ElleFen.PcitureCollectionToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256344) <> 0)
                    My.Forms.CARI_HAREKETLER.CARI_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256348) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(My.Forms.CARI_HAREKETLER), ElleFen.ConditionScope.firstSession)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.AspectSetProjectScope.SplitMenu(My.Forms.CARI_HAREKETLER))
                ' KASA_ANA branch. Both of its form-derived values come from ConditionTable
                ' helpers: PartitionTreeConditionTable, then PartitionContextConditionTable.
                Case ElleFen.ConditionScope.DiskTable.rootCancel
                    ElleFen.NetworkHelperToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256352) <> 0)
                    My.Forms.KASA_ANA.KASA_ANA_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256356) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(My.Forms.KASA_ANA), ElleFen.ConditionScope.rootCancel)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(My.Forms.KASA_ANA))
                ' BANKA_ANA branch. It is paired with DiskTable.previousPath, and its
                ' ConditionScope step passes ConditionScope.previousPath.
                Case ElleFen.ConditionScope.DiskTable.previousPath
                    ElleFen.ContextFactoryToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256360) <> 0)
                    My.Forms.BANKA_ANA.BANKA_ANA_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256364) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(My.Forms.BANKA_ANA), ElleFen.ConditionScope.previousPath)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.BitmapResolverConditionTable.SplitMenu(My.Forms.BANKA_ANA))
                ' BANKA_HAREKETLER branch. Its flag is BANKA_HAREKET_GUNCELLE_IZIN.
                Case ElleFen.ConditionScope.DiskTable.dataEnabled
                    ElleFen.ToolboxQueueToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256368) <> 0)
                    My.Forms.BANKA_HAREKETLER.BANKA_HAREKET_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256372) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(My.Forms.BANKA_HAREKETLER), ElleFen.ConditionScope.dataEnabled)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(My.Forms.BANKA_HAREKETLER))
                ' CEK_SENET_ANA branch. Its flag is CEK_SENET_GUNCELLE_IZIN, and ContextDesigner
                ' supplies the final AssemblySettings argument.
                Case ElleFen.ConditionScope.DiskTable.versionLength
                    ElleFen.ServerTypeToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256376) <> 0)
                    My.Forms.CEK_SENET_ANA.CEK_SENET_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256380) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.ClientTableToolboxLayout.SplitMenu(My.Forms.CEK_SENET_ANA), ElleFen.ConditionScope.versionLength)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ContextDesigner.SplitMenu(My.Forms.CEK_SENET_ANA))
                ' FATURA_ANA branch. It is selected by DiskTable.keywordsDisposed.
                Case ElleFen.ConditionScope.DiskTable.keywordsDisposed
                    ElleFen.ReferenceToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256384) <> 0)
                    My.Forms.FATURA_ANA.FATURA_ANA_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256388) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.ToolbarInfoToolboxLayout.SplitMenu(My.Forms.FATURA_ANA), ElleFen.ConditionScope.keywordsDisposed)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(My.Forms.FATURA_ANA))
                ' GIDERLER_ANA branch. Its flag is named GIDER_HAREKET_GUNCELLE_IZIN, so it does
                ' not follow the form's name.
                Case ElleFen.ConditionScope.DiskTable.windowList
                    ElleFen.DialogHelperToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256392) <> 0)
                    My.Forms.GIDERLER_ANA.GIDER_HAREKET_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256396) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.PackageAttributeConditionTable.SplitMenu(My.Forms.GIDERLER_ANA), ElleFen.ConditionScope.windowList)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.DialogEditorConditionTable.SplitMenu(My.Forms.GIDERLER_ANA))
                ' From here on, each branch targets a RAPOR_* form whose flag repeats the form
                ' name followed by _GUNCELLE_IZIN. The first is RAPOR_BANKA_BAKIYELER.
                Case ElleFen.ConditionScope.DiskTable.nextLine
                    ElleFen.EmulatorSetToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256400) <> 0)
                    My.Forms.RAPOR_BANKA_BAKIYELER.RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256404) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(My.Forms.RAPOR_BANKA_BAKIYELER), ElleFen.ConditionScope.nextLine)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.OptionsHelperConditionTable.SplitMenu(My.Forms.RAPOR_BANKA_BAKIYELER))
                ' RAPOR_BANKA_HAREKETLER branch.
                Case ElleFen.ConditionScope.DiskTable.parentQuery
                    ElleFen.MethodToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256408) <> 0)
                    My.Forms.RAPOR_BANKA_HAREKETLER.RAPOR_BANKA_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256412) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.RegistryTreeConditionTable.SplitMenu(My.Forms.RAPOR_BANKA_HAREKETLER), ElleFen.ConditionScope.parentQuery)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.PluginAttributeConditionTable.SplitMenu(My.Forms.RAPOR_BANKA_HAREKETLER))
                ' RAPOR_CARI_BAKIYELER branch.
                Case ElleFen.ConditionScope.DiskTable.colorMap
                    ElleFen.StoreServiceToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256416) <> 0)
                    My.Forms.RAPOR_CARI_BAKIYELER.RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256420) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(My.Forms.RAPOR_CARI_BAKIYELER), ElleFen.ConditionScope.colorMap)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ActionSettingsConditionTable.SplitMenu(My.Forms.RAPOR_CARI_BAKIYELER))
                ' RAPOR_CARI_HAREKETLER branch.
                Case ElleFen.ConditionScope.DiskTable.idCount
                    ElleFen.DirectoryStreamToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256424) <> 0)
                    My.Forms.RAPOR_CARI_HAREKETLER.RAPOR_CARI_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256428) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.WindowLoaderConditionTable.SplitMenu(My.Forms.RAPOR_CARI_HAREKETLER), ElleFen.ConditionScope.idCount)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceCollectionConditionTable.SplitMenu(My.Forms.RAPOR_CARI_HAREKETLER))
                ' RAPOR_STOK_ENVANTER branch. Its ConditionScope step passes
                ' ConditionScope.uriCollection, not the member named in this Case label.
                Case ElleFen.ConditionScope.DiskTable.nodeCount
                    ElleFen.LineHelperToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256432) <> 0)
                    My.Forms.RAPOR_STOK_ENVANTER.RAPOR_STOK_ENVANTER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256436) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(My.Forms.RAPOR_STOK_ENVANTER), ElleFen.ConditionScope.uriCollection)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.SymbolTypeProjectScope.SplitMenu(My.Forms.RAPOR_STOK_ENVANTER))
                ' RAPOR_STOK_HAREKETLER branch. Its ConditionScope step passes
                ' ConditionScope.message.
                Case ElleFen.ConditionScope.DiskTable.queryInstance
                    ElleFen.AssistantContextToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256440) <> 0)
                    My.Forms.RAPOR_STOK_HAREKETLER.RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256444) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(My.Forms.RAPOR_STOK_HAREKETLER), ElleFen.ConditionScope.message)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ActivatorLoaderProjectScope.SplitMenu(My.Forms.RAPOR_STOK_HAREKETLER))
                ' RAPOR_KASA_HAREKETLER branch. Both of its form-derived values come from
                ' ProjectScope helpers.
                Case ElleFen.ConditionScope.DiskTable.cancelAvailable
                    ElleFen.TextFileEventArgsToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256448) <> 0)
                    My.Forms.RAPOR_KASA_HAREKETLER.RAPOR_KASA_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256452) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(My.Forms.RAPOR_KASA_HAREKETLER), ElleFen.ConditionScope.cancelAvailable)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ControlStreamProjectScope.SplitMenu(My.Forms.RAPOR_KASA_HAREKETLER))
                ' CEKSENET_ISLEM_RAPOR branch. Its flag, RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN, does
                ' not match the form's name, and its ConditionScope step passes
                ' ConditionScope.nodeCount.
                Case ElleFen.ConditionScope.DiskTable.uriCollection
                    ElleFen.AddinEditorToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256456) <> 0)
                    My.Forms.CEKSENET_ISLEM_RAPOR.RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256460) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(My.Forms.CEKSENET_ISLEM_RAPOR), ElleFen.ConditionScope.nodeCount)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceTableProjectScope.SplitMenu(My.Forms.CEKSENET_ISLEM_RAPOR))
                ' RAPOR_FATURA_HAREKETLER is the last Case. Its ConditionScope step passes
                ' ConditionScope.queryInstance.
                Case ElleFen.ConditionScope.DiskTable.message
                    ElleFen.VectorStackToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ContextQueueToolboxLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(256464) <> 0)
                    My.Forms.RAPOR_FATURA_HAREKETLER.RAPOR_FATURA_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(256468) <> 0
                    ElleFen.ConditionScope.SplitMenu(ElleFen.PartitionStreamProjectScope.SplitMenu(My.Forms.RAPOR_FATURA_HAREKETLER), ElleFen.ConditionScope.queryInstance)
                    ElleFen.DriveContextToolboxLayout.SplitMenu(Me)
                    ' Nothing follows End Select, so once this last step returns, the click
                    ' handler ends.
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.TreeNodeServiceProjectScope.SplitMenu(My.Forms.RAPOR_FATURA_HAREKETLER))
            End Select
        End If
    End Sub
End Class
End Namespace
