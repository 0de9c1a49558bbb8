' Four Friend procedures each run the same sequence against the BANKA_HAREKET_EKLE form. First
' they pass a description, a module value, two enum-cast codes, a record number and two renderings
' of a form date to SelectionLoader.IslemKaydet. Next they build a DataSet from form input and
' hand SelectionLoader.dok to a preparation call. Last, they pass the resulting Class_SQL_Banka
' object, a composed date string and three values taken from the DataSet to a final call.
' BuildActivator and DisableSolution repeat the second half for SelectionLoader.doi as a
' Class_SQL_Kasa with its own DataSet. Within each procedure the SQL object is read only after its
' preparation call, and the DataSet is built before the final call that reads it.
Imports ElleFen

Namespace TorvoRio
    Partial Public Class Cls_BankaHareket

#Region "Cls_BankaHareket Fields"
        ''' <summary>
        ''' One Class1 instance per Cls_BankaHareket object, created with the object and shared by
        ''' all four procedures; each passes it to RegistryQueue.SplitMenu together with a form
        ''' value read through ContextInvoker and AssemblyInfo, once in every preparation call and
        ''' again in every final call.
        ''' </summary>
        Private nextVersion As New Class1()

#End Region

#Region "Cls_BankaHareket Methods"
        ''' <summary>
        ''' Banka-only path that pairs Registry.SplitMenu as the preparation call with
        ''' TemplateCollection.SplitMenu as the final call; ClearContext follows the same steps with
        ''' StreamTable and ConnectionSite and a different description value.
        ''' </summary>
        Friend Sub SplitMenu()
            ' My.Forms returns the project's default instance of the form, creating it if none
            ' exists, so every value read below comes from that shared form rather than from a new
            ' blank one.
            Dim hareketFormu As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
            Dim islemAciklama As String = NodeService.SplitMenu(202853)
            Dim modulAdi As String = NodeService.SplitMenu(202886)
            ' The codes come from IconSet.SplitMenu with fixed arguments, and each procedure uses
            ' its own set of arguments, so changing one procedure's values does not affect the
            ' others.
            Dim islemId As Integer = IconSet.SplitMenu(63212)
            Dim islemTipi As Integer = IconSet.SplitMenu(63216)
            Dim kayitNo As Long = IconSet.SplitMenu(63220)
            Dim CacheRequest As DataSet
            Dim islemTarihi As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            ' tarihMetni and the last IslemKaydet argument are two different projections of the
            ' same form date, one through OptionsLoader and one through TextFileTable, each then
            ' passed through FunctionInvoker.
            Dim tarihMetni As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(islemTarihi))
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            ' CType to the ISLEM_BILGI_ID and ViewSerializer enums does not check membership, so
            ' an integer with no matching member still passes through as that raw value.
            ' IslemKaydet runs before any DataSet or SQL-object work, so it has already been
            ' called if a later step throws.
            SelectionLoader.IslemKaydet(islemAciklama, modulAdi, CType(islemId, Class_KayitGoster.ISLEM_BILGI_ID), CType(islemTipi, SelectionLoader.ViewSerializer), kayitNo, tarihMetni, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(islemTarihi)))
            CacheRequest = SymbolScope.SplitMenu()
            ' The DataSet comes from one combined value: two nested LineManager calls join a fixed
            ' NodeService value, the form value read through MethodList and MenuSite, and a second
            ' fixed value, and the result goes through Selection to BuilderSettings. It must exist
            ' before the final call, which reads three items from it.
            CacheRequest = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(2067))))
            ' The last argument turns the IconSet result into a Boolean: 0 gives False, and any
            ' other value, for example 1 or -1, gives True. The form value read through MethodList
            ' and MenuSite is passed here through NetworkQueue alongside
            ' NodeService.SplitMenu(4257), the same argument the first DataSet item uses in the
            ' final call.
            Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), IconSet.SplitMenu(63224) <> 0)
            ' SelectionLoader.dok is read only after the preparation call returns, so bankaSql
            ' holds whatever that shared member contains at that point.
            Dim bankaSql As Class_SQL_Banka = SelectionLoader.dok
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            ' tarihKismi is taken from the first form date (the ActionEditor path) before
            ' islemTarihi is overwritten with the second date (the ConnectionService path) just
            ' below; moving this line after that reassignment would combine the second date with
            ' itself.
            Dim tarihKismi As String = DriveEditor.SplitMenu(FileManager.SplitMenu(islemTarihi))
            Dim ayirici As String = NodeService.SplitMenu(1259)
            islemTarihi = PageStack.SplitMenu(ConnectionService.SplitMenu(hareketFormu))
            ' StubList joins three parts in order: the piece of the first date, the NodeService
            ' separator value and a piece of the second date. Each of the last three arguments
            ' walks the same chain over CacheRequest (OptionsManager, DirectoryContext with one
            ' IconSet value, FileStream, PartitionInvoker with another, then PcitureQueue); only
            ' the first ends in NetworkQueue, and the other two end in Selection.
            TemplateCollection.SplitMenu(bankaSql, StubList.SplitMenu(tarihKismi, ayirici, EditorInfo.SplitMenu(islemTarihi)), SelectionLoader.firstCaption, NodeService.SplitMenu(202897), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(hareketFormu)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63228))), IconSet.SplitMenu(63232)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63236))), IconSet.SplitMenu(63240)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63244))), IconSet.SplitMenu(63248)), NodeService.SplitMenu(4328))))
            hareketFormu = FormFactoryPartitionSettings.nextVersion
        End Sub

        ''' <summary>
        ''' Same sequence as SplitMenu, but the preparation call is StreamTable.SplitMenu and the
        ''' final call is ConnectionSite.SplitMenu, with its own description and code arguments; the
        ''' module value and separator match the other procedures.
        ''' </summary>
        Friend Sub ClearContext()
            Dim hareketFormu As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
            Dim islemAciklama As String = NodeService.SplitMenu(202908)
            Dim modulAdi As String = NodeService.SplitMenu(202886)
            Dim islemId As Integer = IconSet.SplitMenu(63252)
            Dim islemTipi As Integer = IconSet.SplitMenu(63256)
            Dim kayitNo As Long = IconSet.SplitMenu(63260)
            Dim CacheRequest As DataSet
            Dim islemTarihi As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim tarihMetni As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(islemTarihi))
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            SelectionLoader.IslemKaydet(islemAciklama, modulAdi, CType(islemId, Class_KayitGoster.ISLEM_BILGI_ID), CType(islemTipi, SelectionLoader.ViewSerializer), kayitNo, tarihMetni, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(islemTarihi)))
            CacheRequest = SymbolScope.SplitMenu()
            CacheRequest = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(2067))))
            StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), IconSet.SplitMenu(63264) <> 0)
            Dim bankaSql As Class_SQL_Banka = SelectionLoader.dok
            ' Re-read from the form right before use, so the piece extracted below reflects the
            ' first form date as it stands after IslemKaydet and the preparation call have run.
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim tarihKismi As String = DriveEditor.SplitMenu(FileManager.SplitMenu(islemTarihi))
            Dim ayirici As String = NodeService.SplitMenu(1259)
            islemTarihi = PageStack.SplitMenu(ConnectionService.SplitMenu(hareketFormu))
            ' ConnectionSite receives the same argument layout as TemplateCollection in SplitMenu;
            ' only the description value and the IconSet arguments that pick items out of
            ' CacheRequest differ.
            ConnectionSite.SplitMenu(bankaSql, StubList.SplitMenu(tarihKismi, ayirici, EditorInfo.SplitMenu(islemTarihi)), SelectionLoader.firstCaption, NodeService.SplitMenu(202941), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(hareketFormu)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63268))), IconSet.SplitMenu(63272)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63276))), IconSet.SplitMenu(63280)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63284))), IconSet.SplitMenu(63288)), NodeService.SplitMenu(4328))))
            hareketFormu = FormFactoryPartitionSettings.nextVersion
        End Sub

        ''' <summary>
        ''' Runs the banka path of SplitMenu (Registry, then TemplateCollection) and then a kasa
        ''' path that builds its own DataSet, prepares SelectionLoader.doi and passes it to
        ''' TemplateAttribute; both final calls receive the same NodeService.SplitMenu(203009)
        ''' value.
        ''' </summary>
        Friend Sub BuildActivator()
            Dim hareketFormu As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
            Dim islemAciklama As String = NodeService.SplitMenu(202952)
            Dim modulAdi As String = NodeService.SplitMenu(202886)
            Dim islemId As Integer = IconSet.SplitMenu(63292)
            Dim islemTipi As Integer = IconSet.SplitMenu(63296)
            Dim kayitNo As Long = IconSet.SplitMenu(63300)
            ' CacheRequest feeds only the banka final call and KasaSource only the kasa final
            ' call, so building the kasa DataSet does not disturb the banka values already passed.
            Dim CacheRequest, KasaSource As DataSet
            Dim islemTarihi As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim tarihMetni As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(islemTarihi))
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            SelectionLoader.IslemKaydet(islemAciklama, modulAdi, CType(islemId, Class_KayitGoster.ISLEM_BILGI_ID), CType(islemTipi, SelectionLoader.ViewSerializer), kayitNo, tarihMetni, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(islemTarihi)))
            CacheRequest = SymbolScope.SplitMenu()
            CacheRequest = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(2067))))
            Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), IconSet.SplitMenu(63304) <> 0)
            Dim bankaSql As Class_SQL_Banka = SelectionLoader.dok
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim tarihKismi As String = DriveEditor.SplitMenu(FileManager.SplitMenu(islemTarihi))
            Dim ayirici As String = NodeService.SplitMenu(1259)
            islemTarihi = PageStack.SplitMenu(ConnectionService.SplitMenu(hareketFormu))
            TemplateCollection.SplitMenu(bankaSql, StubList.SplitMenu(tarihKismi, ayirici, EditorInfo.SplitMenu(islemTarihi)), SelectionLoader.firstCaption, NodeService.SplitMenu(203009), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(hareketFormu)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63308))), IconSet.SplitMenu(63312)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63316))), IconSet.SplitMenu(63320)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63324))), IconSet.SplitMenu(63328)), NodeService.SplitMenu(4328))))
            KasaSource = SymbolScope.SplitMenu()
            ' Built like the banka DataSet, but from a different leading fixed value and from the
            ' form value read through DomainSet instead of MethodList; the trailing fixed value is
            ' the same.
            KasaSource = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(DomainSet.SplitMenu(hareketFormu))), NodeService.SplitMenu(2067))))
            ' SelectionLoader.doi is prepared here and read into kasaSql on the next line. It is
            ' paired with NodeService.SplitMenu(26465), which the first KasaSource item in the
            ' final call also uses.
            DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(DomainSet.SplitMenu(hareketFormu))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), IconSet.SplitMenu(63332) <> 0)
            Dim kasaSql As Class_SQL_Kasa = SelectionLoader.doi
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim kasaTarihKismi As String = DriveEditor.SplitMenu(FileManager.SplitMenu(islemTarihi))
            Dim kasaAyirici As String = NodeService.SplitMenu(1259)
            ' As in the banka block, kasaTarihKismi must be taken from the first date before
            ' islemTarihi is switched to the ConnectionService value.
            islemTarihi = PageStack.SplitMenu(ConnectionService.SplitMenu(hareketFormu))
            ' The three KasaSource items end with NodeService arguments 26465, 52214 and 52233,
            ' where the banka call used 4257, 4274 and 4328, so the two final calls draw different
            ' items through structurally identical chains.
            TemplateAttribute.SplitMenu(kasaSql, StubList.SplitMenu(kasaTarihKismi, kasaAyirici, EditorInfo.SplitMenu(islemTarihi)), SelectionLoader.firstCaption, NodeService.SplitMenu(203009), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(hareketFormu)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(KasaSource), IconSet.SplitMenu(63336))), IconSet.SplitMenu(63340)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(KasaSource), IconSet.SplitMenu(63344))), IconSet.SplitMenu(63348)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(KasaSource), IconSet.SplitMenu(63352))), IconSet.SplitMenu(63356)), NodeService.SplitMenu(52233))))
            hareketFormu = FormFactoryPartitionSettings.nextVersion
        End Sub

        ''' <summary>
        ''' Mirrors BuildActivator with the ClearContext pairings: StreamTable and ConnectionSite
        ''' for the banka path, MenuSettings and DeploymentInfo for the kasa path, and separate
        ''' description values for the two final calls.
        ''' </summary>
        Friend Sub DisableSolution()
            Dim hareketFormu As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
            Dim islemAciklama As String = NodeService.SplitMenu(203044)
            Dim modulAdi As String = NodeService.SplitMenu(202886)
            Dim islemId As Integer = IconSet.SplitMenu(63360)
            Dim islemTipi As Integer = IconSet.SplitMenu(63364)
            Dim kayitNo As Long = IconSet.SplitMenu(63368)
            Dim CacheRequest, KasaSource As DataSet
            Dim islemTarihi As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim tarihMetni As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(islemTarihi))
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            SelectionLoader.IslemKaydet(islemAciklama, modulAdi, CType(islemId, Class_KayitGoster.ISLEM_BILGI_ID), CType(islemTipi, SelectionLoader.ViewSerializer), kayitNo, tarihMetni, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(islemTarihi)))
            CacheRequest = SymbolScope.SplitMenu()
            CacheRequest = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(2067))))
            StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(hareketFormu))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), IconSet.SplitMenu(63372) <> 0)
            Dim bankaSql As Class_SQL_Banka = SelectionLoader.dok
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim tarihKismi As String = DriveEditor.SplitMenu(FileManager.SplitMenu(islemTarihi))
            Dim ayirici As String = NodeService.SplitMenu(1259)
            islemTarihi = PageStack.SplitMenu(ConnectionService.SplitMenu(hareketFormu))
            ConnectionSite.SplitMenu(bankaSql, StubList.SplitMenu(tarihKismi, ayirici, EditorInfo.SplitMenu(islemTarihi)), SelectionLoader.firstCaption, NodeService.SplitMenu(203099), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(hareketFormu)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63376))), IconSet.SplitMenu(63380)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63384))), IconSet.SplitMenu(63388)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CacheRequest), IconSet.SplitMenu(63392))), IconSet.SplitMenu(63396)), NodeService.SplitMenu(4328))))
            KasaSource = SymbolScope.SplitMenu()
            KasaSource = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(DomainSet.SplitMenu(hareketFormu))), NodeService.SplitMenu(2067))))
            ' Same preparation shape as DockingPaneList in BuildActivator: SelectionLoader.doi,
            ' the DomainSet form value, the shared NodeService argument and a Boolean that is True
            ' for any nonzero IconSet result.
            MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(DomainSet.SplitMenu(hareketFormu))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), IconSet.SplitMenu(63400) <> 0)
            Dim kasaSql As Class_SQL_Kasa = SelectionLoader.doi
            islemTarihi = PageStack.SplitMenu(ActionEditor.SplitMenu(hareketFormu))
            Dim kasaTarihKismi As String = DriveEditor.SplitMenu(FileManager.SplitMenu(islemTarihi))
            Dim kasaAyirici As String = NodeService.SplitMenu(1259)
            islemTarihi = PageStack.SplitMenu(ConnectionService.SplitMenu(hareketFormu))
            ' DeploymentInfo gets the same argument layout as TemplateAttribute in BuildActivator,
            ' starting with the Class_SQL_Kasa object just read from SelectionLoader.doi.
            DeploymentInfo.SplitMenu(kasaSql, StubList.SplitMenu(kasaTarihKismi, kasaAyirici, EditorInfo.SplitMenu(islemTarihi)), SelectionLoader.firstCaption, NodeService.SplitMenu(203132), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(hareketFormu)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(hareketFormu))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(KasaSource), IconSet.SplitMenu(63404))), IconSet.SplitMenu(63408)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(KasaSource), IconSet.SplitMenu(63412))), IconSet.SplitMenu(63416)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(KasaSource), IconSet.SplitMenu(63420))), IconSet.SplitMenu(63424)), NodeService.SplitMenu(52233))))
            hareketFormu = FormFactoryPartitionSettings.nextVersion
        End Sub

#End Region

    End Class
End Namespace
