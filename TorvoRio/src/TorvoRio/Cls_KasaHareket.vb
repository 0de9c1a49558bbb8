' Reads values from the KASA_HAREKET_EKLE form, records an operation through
' SelectionLoader.IslemKaydet, and builds query text from form values whose results come back as
' DataSets. Each DataSet feeds a pair of calls that share one SelectionLoader target: doi for
' dtHareketListesi, doj for dtCariListesi and dok for dtBankaListesi. The first call of a pair
' gets the raw form value, a key and a boolean flag. The second gets a date-derived value,
' SelectionLoader.firstCaption and three values extracted from the DataSet. All five methods
' follow this same order and differ in lookup keys, in which helper pair they call, and in how
' many DataSets they load, and all of them rely on yetkiVeren set by the constructor.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_KasaHareket

    ''' <summary>
    ''' Every helper pair below passes this together with a form value into RegistryQueue.SplitMenu,
    ''' so it must be set before any method runs.
    ''' </summary>
    Dim yetkiVeren As Class1
    Sub New()

        ' A new Class1 is created for each instance, so yetkiVeren is not Nothing once
        ' construction finishes, and the methods use it without a check.
        yetkiVeren = New Class1
    End Sub
    ''' <summary>
    ''' Loads only dtHareketListesi and sends it through MenuSettings and then DeploymentInfo
    ''' against SelectionLoader.doi. AddPage and BuildActivator repeat this exact sequence before
    ''' doing more work, using different keys for the recorded operation and for DeploymentInfo's
    ''' fourth argument.
    ''' </summary>
    Friend Sub SplitMenu()
        ' My.Forms gives the form's default instance and creates one if none exists. Every read
        ' below therefore sees that instance's current control values, or a new form's initial
        ' values if it had not been created yet.
        Dim FormTercihleri As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' Records the operation before any data is loaded. The first key and the IconSet keys
        ' change per method, while the second key, the Nothing argument and
        ' ProjectTypePartitionSettings.nextVersion are the same in all five. The CType and CLng
        ' conversions throw if IconSet.SplitMenu returns something that cannot be converted.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(202853), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(86512), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(86516), SelectionLoader.ViewSerializer), CLng(IconSet.SplitMenu(86520)), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim dtHareketListesi As DataSet = SymbolScope.SplitMenu
        ' The inner LineManager.SplitMenu combines the prefix text with the form value, and the
        ' outer one adds a second key text after it. Doubling single quotes turns a value such as
        ' O'Neil into O''Neil, so it stays inside one quoted literal. Selection.SplitMenu and
        ' BuilderSettings.SplitMenu then produce the DataSet that DeploymentInfo reads.
        dtHareketListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        ' Passes the same form value the query used (MenuSite over ActionContext) through
        ' NetworkQueue. Its key matches the first extraction in the next call. The flag is True
        ' for any nonzero IconSet result, for example 1 or -1, and False only for 0.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86524) <> 0)
        ' Must run after dtHareketListesi is filled. The DT_TARIH date passes through PageStack,
        ' FileManager and DriveEditor, and StubList.SplitMenu combines it with a key and a second
        ' form value. Each of the last three arguments pulls one value from the DataSet through
        ' the same OptionsManager, DirectoryContext, FileStream, PartitionInvoker and PcitureQueue
        ' chain, each with its own IconSet pair and NodeService key.
        DeploymentInfo.SplitMenu(SelectionLoader.doi, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(202897), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86528))), IconSet.SplitMenu(86532)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86536))), IconSet.SplitMenu(86540)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86544))), IconSet.SplitMenu(86548)), NodeService.SplitMenu(52233))))
        ' Only the local reference changes here. The default instance held by My.Forms is not
        ' replaced.
        FormTercihleri = LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Same steps as SplitMenu, but with a different query prefix key and with DockingPaneList and
    ''' TemplateAttribute in place of MenuSettings and DeploymentInfo. The suffix key and the doi
    ''' target stay the same.
    ''' </summary>
    Friend Sub ClearContext()
        Dim FormTercihleri As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(202908), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(86552), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(86556), SelectionLoader.ViewSerializer), CLng(IconSet.SplitMenu(86560)), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim dtHareketListesi As DataSet = SymbolScope.SplitMenu
        ' This prefix key differs from the one the other four methods use, so only this method
        ' builds dtHareketListesi from different query text. Quote doubling still applies to the
        ' form value.
        dtHareketListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(251207), MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86564) <> 0)
        ' Uses its own IconSet keys but the same three NodeService extraction keys as SplitMenu,
        ' so both methods read the same keyed values from their DataSets.
        TemplateAttribute.SplitMenu(SelectionLoader.doi, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(202941), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86568))), IconSet.SplitMenu(86572)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86576))), IconSet.SplitMenu(86580)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86584))), IconSet.SplitMenu(86588)), NodeService.SplitMenu(52233))))
        FormTercihleri = LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Runs the SplitMenu sequence for dtHareketListesi, then loads a second DataSet,
    ''' dtCariListesi, and sends it through ProjectDictionary and FunctionService against
    ''' SelectionLoader.doj.
    ''' </summary>
    Friend Sub BuildActivator()
        Dim FormTercihleri As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(208357), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(86592), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(86596), SelectionLoader.ViewSerializer), CLng(IconSet.SplitMenu(86600)), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim dtHareketListesi As DataSet = SymbolScope.SplitMenu
        dtHareketListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86604) <> 0)
        ' The fourth-argument key here is the same one FunctionService receives below, so both
        ' pairs get the same text in that position.
        DeploymentInfo.SplitMenu(SelectionLoader.doi, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(60175), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86608))), IconSet.SplitMenu(86612)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86616))), IconSet.SplitMenu(86620)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86624))), IconSet.SplitMenu(86628)), NodeService.SplitMenu(52233))))
        Dim dtCariListesi As DataSet = SymbolScope.SplitMenu
        ' Built with a single LineManager.SplitMenu call that joins the prefix text and the
        ' PackageList form value, with no trailing key text and no Replace step.
        dtCariListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59620), MenuSite.SplitMenu(PackageList.SplitMenu(FormTercihleri)))))

        ' Takes the same PackageList value used in the query, and its key reappears in the first
        ' extraction of the next call, mirroring the doi pair above.
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(PackageList.SplitMenu(FormTercihleri))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86632) <> 0)
        ' Same argument layout as DeploymentInfo, but every extraction reads dtCariListesi with
        ' its own IconSet pair and NodeService key. The date and RegistryQueue arguments are
        ' rebuilt from the form again rather than reused.
        FunctionService.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(60175), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtCariListesi), IconSet.SplitMenu(86636))), IconSet.SplitMenu(86640)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtCariListesi), IconSet.SplitMenu(86644))), IconSet.SplitMenu(86648)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtCariListesi), IconSet.SplitMenu(86652))), IconSet.SplitMenu(86656)), NodeService.SplitMenu(8743))))
        FormTercihleri = LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Pairs ClearContext's helpers (DockingPaneList, TemplateAttribute) with SplitMenu's query
    ''' prefix. It then loads dtCariListesi as BuildActivator does, but routes it through
    ''' AssistantQueue and ConditionResolver.
    ''' </summary>
    Friend Sub DisableSolution()
        Dim FormTercihleri As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(208408), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(86660), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(86664), SelectionLoader.ViewSerializer), CLng(IconSet.SplitMenu(86668)), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim dtHareketListesi As DataSet = SymbolScope.SplitMenu
        dtHareketListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86672) <> 0)
        ' Its fourth-argument key matches the one ConditionResolver receives below, the same
        ' pairing BuildActivator uses.
        TemplateAttribute.SplitMenu(SelectionLoader.doi, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(59597), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86676))), IconSet.SplitMenu(86680)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86684))), IconSet.SplitMenu(86688)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86692))), IconSet.SplitMenu(86696)), NodeService.SplitMenu(52233))))

        Dim dtCariListesi As DataSet = SymbolScope.SplitMenu
        ' Builds the same query text as BuildActivator's dtCariListesi for the same form state.
        dtCariListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59620), MenuSite.SplitMenu(PackageList.SplitMenu(FormTercihleri)))))

        ' The flag comes from an IconSet key unique to this method. It is True for any nonzero
        ' result and False only for 0.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(PackageList.SplitMenu(FormTercihleri))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86700) <> 0)
        ' The NodeService extraction keys match BuildActivator's doj pair, while the IconSet pairs
        ' are unique to this method.
        ConditionResolver.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(59597), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtCariListesi), IconSet.SplitMenu(86704))), IconSet.SplitMenu(86708)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtCariListesi), IconSet.SplitMenu(86712))), IconSet.SplitMenu(86716)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtCariListesi), IconSet.SplitMenu(86720))), IconSet.SplitMenu(86724)), NodeService.SplitMenu(8743))))
        FormTercihleri = LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Runs the SplitMenu sequence with MenuSettings and DeploymentInfo. It then loads a third
    ''' DataSet, dtBankaListesi, from an EmulatorContext form value and sends it through StreamTable
    ''' and ConnectionSite against SelectionLoader.dok.
    ''' </summary>
    Friend Sub AddPage()
        Dim FormTercihleri As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(203044), NodeService.SplitMenu(251198), CType(IconSet.SplitMenu(86728), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(86732), SelectionLoader.ViewSerializer), CLng(IconSet.SplitMenu(86736)), Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim dtHareketListesi As DataSet = SymbolScope.SplitMenu
        dtHareketListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(FormTercihleri))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86740) <> 0)
        DeploymentInfo.SplitMenu(SelectionLoader.doi, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203132), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86744))), IconSet.SplitMenu(86748)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86752))), IconSet.SplitMenu(86756)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtHareketListesi), IconSet.SplitMenu(86760))), IconSet.SplitMenu(86764)), NodeService.SplitMenu(52233))))
        Dim dtBankaListesi As DataSet = SymbolScope.SplitMenu
        ' The inner LineManager.SplitMenu joins the prefix text with the EmulatorContext value.
        ' The outer call receives a literal instead of a NodeService key as its second part, and
        ' no Replace step is applied.
        dtBankaListesi = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(208453), MenuSite.SplitMenu(EmulatorContext.SplitMenu(FormTercihleri))), "")))

        ' Same shape as the first call of the doi and doj pairs. Its NodeService key matches the
        ' first extraction in ConnectionSite, and the flag is False only when IconSet returns 0.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(EmulatorContext.SplitMenu(FormTercihleri))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), IconSet.SplitMenu(86768) <> 0)
        ' In the other methods, the second call's fourth-argument key matches the one used in the
        ' same method's earlier pair, but here it differs from DeploymentInfo's. All three
        ' extractions read dtBankaListesi.
        ConnectionSite.SplitMenu(SelectionLoader.dok, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(FormTercihleri.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(FormTercihleri)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203099), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(FormTercihleri)), RegistryQueue.SplitMenu(yetkiVeren, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(FormTercihleri))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtBankaListesi), IconSet.SplitMenu(86772))), IconSet.SplitMenu(86776)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtBankaListesi), IconSet.SplitMenu(86780))), IconSet.SplitMenu(86784)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dtBankaListesi), IconSet.SplitMenu(86788))), IconSet.SplitMenu(86792)), NodeService.SplitMenu(4328))))
        ' As in every method, only the local variable is reassigned.
        FormTercihleri = LineTablePartitionSettings.nextVersion
    End Sub

End Class
End Namespace
