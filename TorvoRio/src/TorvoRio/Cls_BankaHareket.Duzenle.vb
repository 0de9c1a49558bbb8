' Fills and opens the BANKA_HAREKET_EKLE form for a pair of record keys, or records an operation
' against such a pair, with every query, column and value reached through static helper calls on
' ElleFen. Two routines load two lookup DataSets and bind them to controls of the form. They then
' load one DataSet per key, copy values from those rows into the form, set shared state in
' ElleFen.ConfigOptions and ElleFen.SelectionLoader, and open the form. The other three routines
' first get a number from SonNumaraGetir and pass it to IslemKaydet. They then load the same kind
' of per-key DataSets, hand values from them to SelectionLoader.dok and to doi or doj, and finish
' with one call per key. State passes through static fields such as dpd, firstCaption and
' firstPropStore, which each call reassigns.
Imports System.Data.SqlClient
Imports System.IO

Imports System.Data.OleDb
Imports FirebirdSql.Data.FirebirdClient

Imports System.Security.Cryptography
Imports FastReport
Imports FastReport.Utils


Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' Loads two lookup lists and the two keyed records into the BANKA_HAREKET_EKLE form, then
    ''' opens it. firstKey selects the record behind thirdData and secondKey the one behind
    ''' fourthData. RemoveXmlFile has the same structure but differs in the second lookup list, the
    ''' secondKey query and the control that receives those values.
    ''' </summary>
    Friend Sub AttachSolution(firstKey As Long,
                      secondKey As Long)

        ' Written before the form is touched. RemoveXmlFile writes the same field from its own
        ' IconSet value, so whichever routine ran last decides what it holds.
        ElleFen.ConfigOptions.SeciliNodeDesigner = ElleFen.IconSet.SplitMenu(64840)

        ' The DataSet from SymbolScope is replaced on the next line by the query result, and only
        ' that result is read afterwards.
        Dim firstData As DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(205258))
        ' Binds the first lookup DataSet to the control reached through MethodList, together with
        ' a value DirectoryContext derives from it. The two calls after it give that same control
        ' two further NodeService settings.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(64844)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4328))
        ElleFen.PackageStack.SplitMenu(ElleFen.MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4257))

        ' Second lookup list, bound to the DomainSet control with the same three-call pattern;
        ' RemoveXmlFile binds the ClientAttribute control at this point instead.
        Dim secondData As DataSet = ElleFen.SymbolScope.SplitMenu()
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(205530))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.DomainSet.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(64848)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.DomainSet.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(52233))
        ElleFen.PackageStack.SplitMenu(ElleFen.DomainSet.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(26465))

        ' One DataSet per key: PageInvoker combines a NodeService query with firstKey after
        ' DeviceResolver. The three recording routines load their firstKey DataSet in exactly this
        ' way.
        Dim thirdData As DataSet = ElleFen.SymbolScope.SplitMenu()
        thirdData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67515), ElleFen.DeviceResolver.SplitMenu(firstKey)))

        ' AddDeployment and DeployDialog use this same secondKey query, while RemoveXmlFile and
        ' CloneView use a different one.
        Dim fourthData As DataSet = ElleFen.SymbolScope.SplitMenu()
        fourthData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67051), ElleFen.DeviceResolver.SplitMenu(secondKey)))

        ' hareketForm refers to the My.Forms default instance, so the writes below go to the same
        ' object that ActivityTable receives through My.Forms further down.
        Dim hareketForm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' Stored in shared state before the dialog opens. For example, a call with firstKey = 42
        ' leaves 42 in ConfigOptions.firstCaption until another routine overwrites it.
        ElleFen.ConfigOptions.firstCaption = firstKey

        ' Each line below reads one value from thirdData or fourthData through the same chain
        ' (OptionsManager, DirectoryContext, FileStream, PartitionInvoker, PcitureQueue), which
        ' differs only in its numeric arguments. It then converts the value with ServerInfo,
        ' Selection or NodeInfo and writes it into one target on the form.
        ElleFen.DialogEditor.SplitMenu(ElleFen.ActionEditor.SplitMenu(hareketForm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64852))), ElleFen.IconSet.SplitMenu(64856)), ElleFen.NodeService.SplitMenu(88987))))
        ElleFen.DialogEditor.SplitMenu(ElleFen.ConnectionService.SplitMenu(hareketForm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64860))), ElleFen.IconSet.SplitMenu(64864)), ElleFen.NodeService.SplitMenu(88987))))
        ' The MenuItemManager target filled here is read back into firstPropStore after all
        ' writes, so this line must stay ahead of that read.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.TextFileManager.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64868))), ElleFen.IconSet.SplitMenu(64872)), ElleFen.NodeService.SplitMenu(89120))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64876))), ElleFen.IconSet.SplitMenu(64880)), ElleFen.NodeService.SplitMenu(89026))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.MethodList.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64884))), ElleFen.IconSet.SplitMenu(64888)), ElleFen.NodeService.SplitMenu(84460))))
        ' MethodList receives a pair of values from thirdData, and the DomainSet pair that follows
        ' comes from fourthData. Each control bound to a lookup list above therefore gets data
        ' from the DataSet of its own key.
        ElleFen.PluginDictionary.SplitMenu(ElleFen.MethodList.SplitMenu(hareketForm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64892))), ElleFen.IconSet.SplitMenu(64896)), ElleFen.NodeService.SplitMenu(61463))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.DomainSet.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(fourthData), ElleFen.IconSet.SplitMenu(64900))), ElleFen.IconSet.SplitMenu(64904)), ElleFen.NodeService.SplitMenu(84368))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.DomainSet.SplitMenu(hareketForm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(fourthData), ElleFen.IconSet.SplitMenu(64908))), ElleFen.IconSet.SplitMenu(64912)), ElleFen.NodeService.SplitMenu(61190))))
        ' Builds the value in two stages: DirectoryStack combines the thirdData value with
        ' nextVersion and another IconSet value, and the result passes through Selection again.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ContextInvoker.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(64916))), ElleFen.IconSet.SplitMenu(64920)), ElleFen.NodeService.SplitMenu(61508))), ElleFen.IconSet.SplitMenu(64924))))

        ' Assigned after every control is filled and just before the dialog opens. RemoveXmlFile
        ' sets the same field from its own IconSet value.
        ElleFen.ConfigOptions.SeciliBankaHareketTipi = ElleFen.IconSet.SplitMenu(64928)
        ' Copies what now sits in the MenuItemManager target, which is the thirdData value written
        ' above, because the form has not been opened yet.
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.MenuItemManager.SplitMenu(hareketForm))

        ' ActivityTable receives My.Forms.BANKA_HAREKET_EKLE, the same instance as hareketForm,
        ' and its result is typed as DialogResult.
        Dim dialogSonucu As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        ' Only the local hareketForm is reassigned; this assignment leaves the My.Forms default
        ' instance itself unchanged.
        hareketForm = ElleFen.FormFactoryPartitionSettings.nextVersion

    End Sub

    ''' <summary>
    ''' Records an operation for the key pair in this order: get a number, store the operation under
    ''' it, load each key's record, push values into dok and doi, then make one closing call per
    ''' key.
    ''' </summary>
    Friend Sub AddDeployment(firstKey As Long,
                      secondKey As Long)

        ' dpd must be assigned before IslemKaydet, which takes it as its fifth argument. All three
        ' recording routines compute it from firstKey with the same two NodeService values.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(firstKey, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        ' Across the three recording routines, only the first NodeService argument and the two
        ' IconSet values change. The second NodeService argument is the same, and the sixth
        ' argument is always Nothing.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(205664), ElleFen.NodeService.SplitMenu(202886), ElleFen.IconSet.SplitMenu(64932), ElleFen.IconSet.SplitMenu(64936), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)

        ' Both DataSets are loaded after IslemKaydet returns, so the rows read below reflect
        ' whatever the queries see after that call.
        Dim firstData As DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67515), ElleFen.DeviceResolver.SplitMenu(firstKey)))

        Dim secondData As DataSet = ElleFen.SymbolScope.SplitMenu()
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67051), ElleFen.DeviceResolver.SplitMenu(secondKey)))

        ' Hands dok a value from firstData, NodeService 4257, a value built from nextVersion and
        ' firstData, and a Boolean flag. The flag is True whenever the IconSet lookup is nonzero:
        ' a result of 0 gives False, and 1 or -1 gives True. The values 61463 and 4257 match those
        ' AttachSolution uses for its MethodList control.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(64940))), ElleFen.IconSet.SplitMenu(64944)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(64948))), ElleFen.IconSet.SplitMenu(64952)), ElleFen.NodeService.SplitMenu(89165)))), ElleFen.IconSet.SplitMenu(64956) <> 0)
        ' Same shape for doi with secondData. The values 61190 and 26465 match those
        ' AttachSolution uses for its DomainSet control.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(64960))), ElleFen.IconSet.SplitMenu(64964)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(64968))), ElleFen.IconSet.SplitMenu(64972)), ElleFen.NodeService.SplitMenu(61231)))), ElleFen.IconSet.SplitMenu(64976) <> 0)

        ' The closing calls pair each object with its own key, dok with firstKey and doi with
        ' secondKey. PaneInvoker's NodeService argument repeats the one given to SonNumaraGetir.
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(firstKey), ElleFen.NodeService.SplitMenu(61559))
        ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(secondKey), ElleFen.NodeService.SplitMenu(61268))

    End Sub


    ''' <summary>
    ''' Follows AddDeployment step for step, but uses StreamTable and MenuSettings instead of
    ''' Registry and DockingPaneList. It also has its own IslemKaydet values and a different final
    ''' NodeService argument in each nextVersion chain.
    ''' </summary>
    Friend Sub DeployDialog(firstKey As Long,
                      secondKey As Long)

        ' Same dpd computation as the other recording routines, so a given firstKey reaches
        ' SonNumaraGetir with identical arguments.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(firstKey, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(205715), ElleFen.NodeService.SplitMenu(202886), ElleFen.IconSet.SplitMenu(64980), ElleFen.IconSet.SplitMenu(64984), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)

        Dim firstData As DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67515), ElleFen.DeviceResolver.SplitMenu(firstKey)))

        Dim secondData As DataSet = ElleFen.SymbolScope.SplitMenu()
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67051), ElleFen.DeviceResolver.SplitMenu(secondKey)))

        ' Same argument layout and nonzero-to-True flag rule as AddDeployment's dok call, but with
        ' 61508 closing the nextVersion chain. AttachSolution's ContextInvoker chain also uses
        ' that value.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(64988))), ElleFen.IconSet.SplitMenu(64992)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(64996))), ElleFen.IconSet.SplitMenu(65000)), ElleFen.NodeService.SplitMenu(61508)))), ElleFen.IconSet.SplitMenu(65004) <> 0)
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(65008))), ElleFen.IconSet.SplitMenu(65012)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(65016))), ElleFen.IconSet.SplitMenu(65020)), ElleFen.NodeService.SplitMenu(86163)))), ElleFen.IconSet.SplitMenu(65024) <> 0)

        ' Closing calls identical to those in AddDeployment.
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(firstKey), ElleFen.NodeService.SplitMenu(61559))
        ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(secondKey), ElleFen.NodeService.SplitMenu(61268))

    End Sub


    ''' <summary>
    ''' Handles firstKey like AddDeployment, including the Registry call on dok. For secondKey it
    ''' uses the query RemoveXmlFile uses and sends the values to doj through ProjectDictionary and
    ''' ActionType instead of doi.
    ''' </summary>
    Friend Sub CloneView(firstKey As Long,
                      secondKey As Long)

        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(firstKey, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(205764), ElleFen.NodeService.SplitMenu(202886), ElleFen.IconSet.SplitMenu(65028), ElleFen.IconSet.SplitMenu(65032), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)

        Dim firstData As DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67515), ElleFen.DeviceResolver.SplitMenu(firstKey)))

        Dim secondData As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The secondKey query here, 205805, is the one RemoveXmlFile uses, not the 67051 query of
        ' the other two recording routines.
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(205805), ElleFen.DeviceResolver.SplitMenu(secondKey)))

        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(65036))), ElleFen.IconSet.SplitMenu(65040)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(65044))), ElleFen.IconSet.SplitMenu(65048)), ElleFen.NodeService.SplitMenu(89165)))), ElleFen.IconSet.SplitMenu(65052) <> 0)
        ' The values 62166 and 8725 are the ones RemoveXmlFile uses for its ClientAttribute
        ' control and the record it receives.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(65056))), ElleFen.IconSet.SplitMenu(65060)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(65064))), ElleFen.IconSet.SplitMenu(65068)), ElleFen.NodeService.SplitMenu(84227)))), ElleFen.IconSet.SplitMenu(65072) <> 0)

        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(firstKey), ElleFen.NodeService.SplitMenu(61559))
        ' ActionType closes doj with secondKey and takes the place of NodeLoader in the other two
        ' recording routines.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(secondKey), ElleFen.NodeService.SplitMenu(62254))

    End Sub


    ''' <summary>
    ''' Prepares and opens the form like AttachSolution with the same first lookup list. The second
    ''' list comes from another query and goes to the ClientAttribute control, and secondKey is
    ''' loaded with CloneView's query.
    ''' </summary>
    Friend Sub RemoveXmlFile(firstKey As Long,
                      secondKey As Long)

        ' Same shared field as AttachSolution, written from this routine's own IconSet value.
        ElleFen.ConfigOptions.SeciliNodeDesigner = ElleFen.IconSet.SplitMenu(65076)

        Dim firstData As DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(205258))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(65080)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4328))
        ElleFen.PackageStack.SplitMenu(ElleFen.MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4257))

        Dim secondData As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The second lookup list is bound to the ClientAttribute control, whose two further
        ' settings come from NodeService 8743 and 8725.
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(205904))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.ClientAttribute.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(65084)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.ClientAttribute.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8743))
        ElleFen.PackageStack.SplitMenu(ElleFen.ClientAttribute.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8725))

        Dim thirdData As DataSet = ElleFen.SymbolScope.SplitMenu()
        thirdData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67515), ElleFen.DeviceResolver.SplitMenu(firstKey)))

        Dim fourthData As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Uses query 205805, which CloneView also uses for secondKey.
        fourthData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(205805), ElleFen.DeviceResolver.SplitMenu(secondKey)))

        Dim hareketForm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ElleFen.ConfigOptions.firstCaption = firstKey

        ElleFen.DialogEditor.SplitMenu(ElleFen.ActionEditor.SplitMenu(hareketForm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65088))), ElleFen.IconSet.SplitMenu(65092)), ElleFen.NodeService.SplitMenu(88987))))
        ElleFen.DialogEditor.SplitMenu(ElleFen.ConnectionService.SplitMenu(hareketForm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65096))), ElleFen.IconSet.SplitMenu(65100)), ElleFen.NodeService.SplitMenu(88987))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.TextFileManager.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65104))), ElleFen.IconSet.SplitMenu(65108)), ElleFen.NodeService.SplitMenu(89120))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65112))), ElleFen.IconSet.SplitMenu(65116)), ElleFen.NodeService.SplitMenu(89026))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.MethodList.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65120))), ElleFen.IconSet.SplitMenu(65124)), ElleFen.NodeService.SplitMenu(84460))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.MethodList.SplitMenu(hareketForm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65128))), ElleFen.IconSet.SplitMenu(65132)), ElleFen.NodeService.SplitMenu(61463))))
        ' The fourthData values go to the ClientAttribute control bound above, so that list gets
        ' data from the secondKey record.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ClientAttribute.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(fourthData), ElleFen.IconSet.SplitMenu(65136))), ElleFen.IconSet.SplitMenu(65140)), ElleFen.NodeService.SplitMenu(79175))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.ClientAttribute.SplitMenu(hareketForm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(fourthData), ElleFen.IconSet.SplitMenu(65144))), ElleFen.IconSet.SplitMenu(65148)), ElleFen.NodeService.SplitMenu(62166))))
        ' Same two-stage build as AttachSolution. The inner chain ends with 89165, which
        ' AddDeployment and CloneView also use in their dok calls.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ContextInvoker.SplitMenu(hareketForm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(thirdData), ElleFen.IconSet.SplitMenu(65152))), ElleFen.IconSet.SplitMenu(65156)), ElleFen.NodeService.SplitMenu(89165))), ElleFen.IconSet.SplitMenu(65160))))

        ' Assigned only after all controls are filled, matching the order in AttachSolution.
        ElleFen.ConfigOptions.SeciliBankaHareketTipi = ElleFen.IconSet.SplitMenu(65164)
        ' Reads the MenuItemManager target after it was filled from thirdData and before the
        ' dialog opens.
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.MenuItemManager.SplitMenu(hareketForm))

        ' The result is typed as DialogResult, as in AttachSolution.
        Dim dialogSonucu As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        ' Only the local variable changes; the My.Forms default instance is not reassigned here.
        hareketForm = ElleFen.FormFactoryPartitionSettings.nextVersion

    End Sub

End Class
End Namespace
