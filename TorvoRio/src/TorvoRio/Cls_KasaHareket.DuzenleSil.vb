' Fills and shows the KASA_HAREKET_EKLE form for a Cls_KasaHareket entry, or passes the same
' entry's row values on to other objects. In every method, e selects the dsDevir row, and m
' selects a dsHesap or dsKullanici row. AddDeployment and CloneView bind two list controls to
' lookup DataSets, copy row fields into the form's controls, set shared ToolboxProvider and
' SelectionLoader fields, and then show the form. DeployDialog, SplitMenu and ClearContext store
' SonNumaraGetir's result in SelectionLoader.dpd, pass it to IslemKaydet, hand row values to
' SelectionLoader.doi, doj or dok, and end with one call per object that takes e or m again. Every
' row value is read through the same nested call chain, with only the IconSet and NodeService
' arguments changing.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_KasaHareket

    ''' <summary>
    ''' Prepares the form before showing it, using e for the dsDevir row and m for the dsHesap row.
    ''' CloneView follows the same steps, but uses the EmulatorContext control and dsKullanici where
    ''' this method uses the PackageList control and dsHesap.
    ''' </summary>
    Friend Sub AddDeployment(ByVal e As Long, ByVal m As Long)
        ' CByte raises an OverflowException if the value lies outside 0 to 255 (for example 300).
        ' This shared field is set before any control is bound or filled.
        ToolboxProvider.nextVersion = CByte(IconSet.SplitMenu(88180))

        Dim dsTur As DataSet = SymbolScope.SplitMenu()
        ' The lookup query takes no parameter, so this list does not depend on e or m.
        dsTur = BuilderSettings.SplitMenu(NodeService.SplitMenu(252444))
        ConnectionSet.SplitMenu(PackageList.SplitMenu(My.Forms.KASA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsTur), IconSet.SplitMenu(88184)))
        DomainSettings.SplitMenu(PackageList.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(8743))
        PackageStack.SplitMenu(PackageList.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(8725))
        ClientEventArgs.SplitMenu(PackageList.SplitMenu(My.Forms.KASA_HAREKET_EKLE), ProjectTypePartitionSettings.nextVersion)

        Dim dsTip As DataSet = SymbolScope.SplitMenu()
        dsTip = BuilderSettings.SplitMenu(NodeService.SplitMenu(252168))
        ConnectionSet.SplitMenu(ActionContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsTip), IconSet.SplitMenu(88188)))
        DomainSettings.SplitMenu(ActionContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(52233))
        PackageStack.SplitMenu(ActionContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(26465))

        Dim dsDevir As DataSet = SymbolScope.SplitMenu()
        dsDevir = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(252345), DeviceResolver.SplitMenu(e)))
        Dim dsHesap As DataSet = SymbolScope.SplitMenu()
        dsHesap = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(205805), DeviceResolver.SplitMenu(m)))

        Dim frm As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' ElleFen.Form and PageDictionary take dsDevir values through the same ServerInfo
        ' conversion and the same NodeService name. They differ only in the IconSet arguments.
        DialogEditor.SplitMenu(frm.DT_TARIH, ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88192))), IconSet.SplitMenu(88196)), NodeService.SplitMenu(85993))))
        DialogEditor.SplitMenu(PageDictionary.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88200))), IconSet.SplitMenu(88204)), NodeService.SplitMenu(85993))))
        ' Each read takes a table from the DataSet by an IconSet value, then a row or item by a
        ' second IconSet value, then a field by a NodeService name. Selection converts that field
        ' before TreeNodeDesigner writes it to the control.
        TreeNodeDesigner.SplitMenu(XmlFileSettings.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88208))), IconSet.SplitMenu(88212)), NodeService.SplitMenu(86120))))
        TreeNodeDesigner.SplitMenu(StubScope.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88216))), IconSet.SplitMenu(88220)), NodeService.SplitMenu(86030))))
        PluginDictionary.SplitMenu(ActionContext.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88224))), IconSet.SplitMenu(88228)), NodeService.SplitMenu(61190))))
        PluginDictionary.SplitMenu(PackageList.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsHesap), IconSet.SplitMenu(88232))), IconSet.SplitMenu(88236)), NodeService.SplitMenu(62166))))
        ' The field is converted twice. The inner Selection result goes through DirectoryStack
        ' together with the class member nextVersion and a Class1.FORMATLAMATIPI value.
        TreeNodeDesigner.SplitMenu(ActivatorList.SplitMenu(frm), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88240))), IconSet.SplitMenu(88244)), NodeService.SplitMenu(61231))), CType(IconSet.SplitMenu(88248), Class1.FORMATLAMATIPI))))
        ' CType to an enum does not check that the value is a defined Kasa_Hareket_Tipi member. An
        ' undefined number is stored as it is.
        ToolboxProvider.cas = CType(IconSet.SplitMenu(88252), Kasa_Hareket_Tipi)
        ' queryList holds a dsDevir field read with the name 61268. The three record-writing
        ' methods also pass this name to SonNumaraGetir and NodeLoader.
        ToolboxProvider.queryList = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88256))), IconSet.SplitMenu(88260)), NodeService.SplitMenu(61268)))
        SelectionLoader.firstPropStore = AssemblyInfo.SplitMenu(StubScope.SplitMenu(frm))
        ' ActivityTable receives the default form instance that was filled above and returns a
        ' DialogResult.
        Dim result As DialogResult = ActivityTable.SplitMenu(My.Forms.KASA_HAREKET_EKLE)

        ' This reassigns only the local variable. My.Forms.KASA_HAREKET_EKLE still refers to the
        ' shown instance.
        frm = LineTablePartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Works with the dsDevir row (e) and the dsHesap row (m) without showing a form. Row values go
    ''' to SelectionLoader.doi and doj, and the method ends with one call per object, taking e and
    ''' then m.
    ''' </summary>
    Friend Sub DeployDialog(ByVal e As Long, ByVal m As Long)
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(e, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        ' The first NodeService argument (210038) and the two IconSet codes are what set this log
        ' call apart from the matching calls in SplitMenu and ClearContext.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(210038), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(88264), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(88268), SelectionLoader.ViewSerializer), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim dsDevir As DataSet = SymbolScope.SplitMenu()
        dsDevir = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(252345), DeviceResolver.SplitMenu(e)))

        Dim dsHesap As DataSet = SymbolScope.SplitMenu()
        dsHesap = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(205805), DeviceResolver.SplitMenu(m)))

        ' The last argument is True for any nonzero IconSet value, for example 1 gives True and 0
        ' gives False. The fourth argument is built from dsDevir through RegistryQueue and
        ' nextVersion.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88272))), IconSet.SplitMenu(88276)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88280))), IconSet.SplitMenu(88284)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(88288) <> 0)
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsHesap), IconSet.SplitMenu(88292))), IconSet.SplitMenu(88296)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsHesap), IconSet.SplitMenu(88300))), IconSet.SplitMenu(88304)), NodeService.SplitMenu(62207)))), IconSet.SplitMenu(88308) <> 0)

        ' The final two calls run after both DataSets have been read. Every value passed above is
        ' therefore taken from the rows as loaded before these calls.
        NodeLoader.SplitMenu(SelectionLoader.doi, DeviceResolver.SplitMenu(e), NodeService.SplitMenu(61268))
        ActionType.SplitMenu(SelectionLoader.doj, DeviceResolver.SplitMenu(m), NodeService.SplitMenu(62254))
    End Sub


    ''' <summary>
    ''' Unlike CloneView, m is a String here, and PageInvoker receives it directly without
    ''' DeviceResolver.
    ''' </summary>
    Friend Sub SplitMenu(ByVal e As Long, ByVal m As String)
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(e, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(205715), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(88312), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(88316), SelectionLoader.ViewSerializer), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim dsDevir As DataSet = SymbolScope.SplitMenu()
        dsDevir = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(252345), DeviceResolver.SplitMenu(e)))

        Dim dsKullanici As DataSet = SymbolScope.SplitMenu()
        dsKullanici = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(67515), m))

        ' The dsDevir value goes to SelectionLoader.doi through MenuSettings. The RegistryQueue
        ' argument reads the field 86163 where DeployDialog reads 61231.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88320))), IconSet.SplitMenu(88324)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88328))), IconSet.SplitMenu(88332)), NodeService.SplitMenu(86163)))), IconSet.SplitMenu(88336) <> 0)
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsKullanici), IconSet.SplitMenu(88340))), IconSet.SplitMenu(88344)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsKullanici), IconSet.SplitMenu(88348))), IconSet.SplitMenu(88352)), NodeService.SplitMenu(61508)))), IconSet.SplitMenu(88356) <> 0)

        NodeLoader.SplitMenu(SelectionLoader.doi, DeviceResolver.SplitMenu(e), NodeService.SplitMenu(61268))
        ' PaneInvoker receives the same string m that selected dsKullanici, paired with dok.
        PaneInvoker.SplitMenu(SelectionLoader.dok, m, NodeService.SplitMenu(61559))
    End Sub


    Friend Sub CloneView(ByVal e As Long, ByVal m As Long)
        ToolboxProvider.nextVersion = CByte(IconSet.SplitMenu(88360))

        Dim dsTur As DataSet = SymbolScope.SplitMenu()
        dsTur = BuilderSettings.SplitMenu(NodeService.SplitMenu(210077))
        ConnectionSet.SplitMenu(EmulatorContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsTur), IconSet.SplitMenu(88364)))
        DomainSettings.SplitMenu(EmulatorContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(4328))
        PackageStack.SplitMenu(EmulatorContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(4257))
        ClientEventArgs.SplitMenu(EmulatorContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), ProjectTypePartitionSettings.nextVersion)

        Dim dsTip As DataSet = SymbolScope.SplitMenu()
        dsTip = BuilderSettings.SplitMenu(NodeService.SplitMenu(252168))
        ConnectionSet.SplitMenu(ActionContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsTip), IconSet.SplitMenu(88368)))
        DomainSettings.SplitMenu(ActionContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(52233))
        PackageStack.SplitMenu(ActionContext.SplitMenu(My.Forms.KASA_HAREKET_EKLE), NodeService.SplitMenu(26465))

        Dim dsDevir As DataSet = SymbolScope.SplitMenu()
        dsDevir = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(252345), DeviceResolver.SplitMenu(e)))
        Dim dsKullanici As DataSet = SymbolScope.SplitMenu()
        ' dsKullanici is queried with the same query name that SplitMenu and ClearContext use, but
        ' m is a Long that goes through DeviceResolver.
        dsKullanici = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(67515), DeviceResolver.SplitMenu(m)))

        Dim frm As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        DialogEditor.SplitMenu(frm.DT_TARIH, ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88372))), IconSet.SplitMenu(88376)), NodeService.SplitMenu(85993))))
        DialogEditor.SplitMenu(PageDictionary.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88380))), IconSet.SplitMenu(88384)), NodeService.SplitMenu(85993))))
        TreeNodeDesigner.SplitMenu(XmlFileSettings.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88388))), IconSet.SplitMenu(88392)), NodeService.SplitMenu(86120))))
        TreeNodeDesigner.SplitMenu(StubScope.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88396))), IconSet.SplitMenu(88400)), NodeService.SplitMenu(86030))))
        PluginDictionary.SplitMenu(ActionContext.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88404))), IconSet.SplitMenu(88408)), NodeService.SplitMenu(61190))))
        PluginDictionary.SplitMenu(EmulatorContext.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsKullanici), IconSet.SplitMenu(88412))), IconSet.SplitMenu(88416)), NodeService.SplitMenu(61463))))
        TreeNodeDesigner.SplitMenu(ActivatorList.SplitMenu(frm), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88420))), IconSet.SplitMenu(88424)), NodeService.SplitMenu(86163))), CType(IconSet.SplitMenu(88428), Class1.FORMATLAMATIPI))))
        ToolboxProvider.cas = CType(IconSet.SplitMenu(88432), Kasa_Hareket_Tipi)
        ToolboxProvider.queryList = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88436))), IconSet.SplitMenu(88440)), NodeService.SplitMenu(61268)))
        SelectionLoader.firstPropStore = AssemblyInfo.SplitMenu(StubScope.SplitMenu(frm))
        Dim result As DialogResult = ActivityTable.SplitMenu(My.Forms.KASA_HAREKET_EKLE)

        frm = LineTablePartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Matches SplitMenu, including the String m, except that the first log name is 205664, dok is
    ''' fed through Registry, and the RegistryQueue field is 89165.
    ''' </summary>
    Friend Sub ClearContext(ByVal e As Long, ByVal m As String)
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(e, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        ' The order here is the same as in the other two record-writing methods. dpd is set first
        ' and then passed to IslemKaydet.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(205664), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(88444), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(88448), SelectionLoader.ViewSerializer), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim dsDevir As DataSet = SymbolScope.SplitMenu()
        dsDevir = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(252345), DeviceResolver.SplitMenu(e)))

        Dim dsKullanici As DataSet = SymbolScope.SplitMenu()
        ' The raw string m goes straight to PageInvoker, as in SplitMenu.
        dsKullanici = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(67515), m))

        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88452))), IconSet.SplitMenu(88456)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsDevir), IconSet.SplitMenu(88460))), IconSet.SplitMenu(88464)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(88468) <> 0)
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsKullanici), IconSet.SplitMenu(88472))), IconSet.SplitMenu(88476)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsKullanici), IconSet.SplitMenu(88480))), IconSet.SplitMenu(88484)), NodeService.SplitMenu(89165)))), IconSet.SplitMenu(88488) <> 0)

        NodeLoader.SplitMenu(SelectionLoader.doi, DeviceResolver.SplitMenu(e), NodeService.SplitMenu(61268))
        ' The method ends as SplitMenu does: doi takes e, and dok takes the string m with the name
        ' 61559.
        PaneInvoker.SplitMenu(SelectionLoader.dok, m, NodeService.SplitMenu(61559))
    End Sub

End Class
End Namespace
