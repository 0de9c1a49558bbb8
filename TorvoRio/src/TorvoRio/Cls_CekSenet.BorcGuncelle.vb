' ResolveMenu reads its inputs from the default CEK_SENET_EKLE form instance and from DataSets
' loaded by id, then passes the combined values to a series of ElleFen calls in a fixed order. It
' first records an entry through SelectionLoader.IslemKaydet and loads DS for e. Next it
' optionally loads DS_ODM for x and makes a PluginProvider call, then loads DS_CARI for o and
' DS_SAYFA, which is keyed by a form value. Fields from these sets go to AssistantQueue,
' PluginHelper, ConfigEventArgs, ReferenceScope and ViewConverter. Shared state lives in the
' SelectionLoader fields (dpd, doj, dol, doo, firstCaption) and in Me.nextVersion, which the
' RegistryQueue calls pair with either a form value or a DS field.
Namespace TorvoRio
    Partial Public Class Cls_CekSenet

        ''' <summary>
        ''' Returns nothing, and every effect goes through ElleFen members. x defaults to 0, and the
        ''' DS_ODM part runs only when x differs from the value returned for
        ''' IconSet.SplitMenu(69404).
        ''' </summary>
        Friend Sub ResolveMenu(e As Int64, m As Int64, o As Int64, Optional x As Int64 = 0)
            ' My.Forms gives the project's default instance of the form, so every value read below
            ' comes from whatever state that instance currently holds rather than from a new form.
            Dim CekSenet As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE
            ' SonNumaraGetir is called with e and two string arguments, and its result goes into
            ' SelectionLoader.dpd. CARI_ID copies dpd a few lines later, so this assignment must
            ' stay ahead of it.
            ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(40773), ElleFen.NodeService.SplitMenu(71622))
            ' TCMB and TMSF are strings and IDYC and IDYCSIRA are integers, all fetched by fixed
            ' numeric arguments. Together with CARI_ID and the date, they form the leading
            ' arguments of IslemKaydet.
            Dim TCMB As String = ElleFen.NodeService.SplitMenu(213369)
            Dim TMSF As String = ElleFen.NodeService.SplitMenu(212403)
            Dim IDYC As Integer = ElleFen.IconSet.SplitMenu(69396)
            Dim IDYCSIRA As Integer = ElleFen.IconSet.SplitMenu(69400)
            Dim CARI_ID As Int64 = ElleFen.SelectionLoader.dpd
            ' ISLEM_TARIHI is read from a form part through DialogSettings and PageStack, then
            ' turned into a String by OptionsLoader and FunctionInvoker. The last IslemKaydet
            ' argument follows the same path but goes through TextFileTable instead of
            ' OptionsLoader.
            Dim ISLEM_TARIHI As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(CekSenet))))
            ' IslemKaydet runs before any DataSet is loaded, so if a later call throws, this first
            ' write has already happened.
            ElleFen.SelectionLoader.IslemKaydet(TCMB, TMSF, IDYC, IDYCSIRA, CARI_ID, ISLEM_TARIHI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(CekSenet)))))

            Dim DS As DataSet
            DS = ElleFen.SymbolScope.SplitMenu()
            ' DS is loaded by BuilderSettings from a text that StubList joins from three parts: a
            ' fixed prefix, e passed through DeviceResolver, and a fixed suffix. The suffix
            ' argument 2067 also closes the DS_ODM, DS_CARI and DS_SAYFA texts.
            DS = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212725), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
            Dim DS_ODM As DataSet
            DS_ODM = ElleFen.SymbolScope.SplitMenu()
            ' If x equals the value for 69404, DS_ODM keeps what SymbolScope returned and is not
            ' read again, and PluginProvider is not called.
            If x <> ElleFen.IconSet.SplitMenu(69404) Then
                DS_ODM = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212814), ElleFen.DeviceResolver.SplitMenu(x), ElleFen.NodeService.SplitMenu(2067)))
                ' Kayit_ID starts from a fixed value and keeps it unless the check below passes.
                ' PluginProvider can therefore receive either that value or one read from DS_ODM.
                Dim Kayit_ID As Long = ElleFen.IconSet.SplitMenu(69408)
                ' The chain OptionsManager, DirectoryContext, FileStream reaches into DS_ODM. Here
                ' ClientType turns the result into a number that is compared with a threshold, and
                ' the field is read only when that comparison passes.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_ODM), ElleFen.IconSet.SplitMenu(69412)))) > ElleFen.IconSet.SplitMenu(69416) Then
                    ' PartitionInvoker and PcitureQueue select a field named by the string for
                    ' 46091, and NetworkQueue converts it into the Long stored in Kayit_ID.
                    Kayit_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_ODM), ElleFen.IconSet.SplitMenu(69420))), ElleFen.IconSet.SplitMenu(69424)), ElleFen.NodeService.SplitMenu(46091)))
                End If
                ' A second, separate comparison on DS_ODM gates PluginProvider. It can fail even
                ' when the Kayit_ID check passed, in which case Kayit_ID is computed but not
                ' passed on.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_ODM), ElleFen.IconSet.SplitMenu(69428)))) > ElleFen.IconSet.SplitMenu(69432) Then
                    ' The arguments mix four sources: the DS_ODM field for 62285 along with that
                    ' string itself, the joined form text, the DS fields for 40773 and 90632, and
                    ' a form value paired with Me.nextVersion. The string for 40773 is the same
                    ' one given to SonNumaraGetir above.
                    ElleFen.PluginProvider.SplitMenu(ElleFen.SelectionLoader.dol,
                        ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_ODM), ElleFen.IconSet.SplitMenu(69436))), ElleFen.IconSet.SplitMenu(69440)), ElleFen.NodeService.SplitMenu(62285))),
                        ElleFen.NodeService.SplitMenu(62285),
                        Kayit_ID,
                        ElleFen.SelectionLoader.firstCaption,
                        ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(CekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(CekSenet)))),
                        ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_ODM), ElleFen.IconSet.SplitMenu(69444))), ElleFen.IconSet.SplitMenu(69448)), ElleFen.NodeService.SplitMenu(61000))),
                        ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(69452))), ElleFen.IconSet.SplitMenu(69456)), ElleFen.NodeService.SplitMenu(40773))),
                        ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(69460))), ElleFen.IconSet.SplitMenu(69464)), ElleFen.NodeService.SplitMenu(90632))),
                        ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(CekSenet))),
                        ElleFen.IconSet.SplitMenu(69468),
                        ElleFen.IconSet.SplitMenu(69472))
                End If
            End If

            ' AssistantQueue runs whatever the value of x, so DS must be loaded even when the
            ' DS_ODM block is skipped. It takes the DS field for 212923, the string for 8725, and
            ' a second DS field paired with Me.nextVersion.
            ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(69476))), ElleFen.IconSet.SplitMenu(69480)), ElleFen.NodeService.SplitMenu(212923))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(69484))), ElleFen.IconSet.SplitMenu(69488)), ElleFen.NodeService.SplitMenu(90877)))), ElleFen.IconSet.SplitMenu(69492))

            Dim DS_CARI As DataSet
            DS_CARI = ElleFen.SymbolScope.SplitMenu()
            ' DS_CARI is built the same way as DS, but from o and a different prefix.
            DS_CARI = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212958), ElleFen.DeviceResolver.SplitMenu(o), ElleFen.NodeService.SplitMenu(2067)))
            Dim DS_SAYFA As DataSet
            DS_SAYFA = ElleFen.SymbolScope.SplitMenu()
            ' Replace doubles each apostrophe in the form value so that it stays inside a
            ' single-quoted literal in the joined text. The two LineManager calls add the prefix
            ' and then the suffix before Selection and BuilderSettings load DS_SAYFA.
            DS_SAYFA = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(CekSenet)).Replace("'", "''")), ElleFen.NodeService.SplitMenu(2067))))

            ' PluginHelper writes through doj with the DS_CARI field for 62254 and the string
            ' itself, and its sixth argument is Nothing. The last three arguments are the DS_SAYFA
            ' fields for 8725, 8986 and 8743, read exactly as in the ConfigEventArgs call below.
            ElleFen.PluginHelper.SplitMenu(ElleFen.SelectionLoader.doj,
                ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_CARI), ElleFen.IconSet.SplitMenu(69496))), ElleFen.IconSet.SplitMenu(69500)), ElleFen.NodeService.SplitMenu(62254))),
                ElleFen.NodeService.SplitMenu(62254),
                ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(CekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(CekSenet)))),
                ElleFen.SelectionLoader.firstCaption,
                Nothing,
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(CekSenet)),
                ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(CekSenet))),
                ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_SAYFA), ElleFen.IconSet.SplitMenu(69504))), ElleFen.IconSet.SplitMenu(69508)), ElleFen.NodeService.SplitMenu(8725))),
                ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_SAYFA), ElleFen.IconSet.SplitMenu(69512))), ElleFen.IconSet.SplitMenu(69516)), ElleFen.NodeService.SplitMenu(8986))),
                ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_SAYFA), ElleFen.IconSet.SplitMenu(69520))), ElleFen.IconSet.SplitMenu(69524)), ElleFen.NodeService.SplitMenu(8743))))

            ' ConfigEventArgs writes through doo with the DS field for 40773 and that string, and
            ' it passes two joined texts, the second built from QueueScope instead of
            ' DialogSettings. Its ninth argument is Nothing, and it ends with the same three
            ' DS_SAYFA fields that PluginHelper uses.
            ElleFen.ConfigEventArgs.SplitMenu(ElleFen.SelectionLoader.doo,
                ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS), ElleFen.IconSet.SplitMenu(69528))), ElleFen.IconSet.SplitMenu(69532)), ElleFen.NodeService.SplitMenu(40773))),
                ElleFen.NodeService.SplitMenu(40773),
                ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(CekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(CekSenet)))),
                ElleFen.SelectionLoader.firstCaption,
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(CekSenet)),
                ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.QueueScope.SplitMenu(CekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(CekSenet)))),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(CekSenet)),
                Nothing,
                ElleFen.ToolboxSet.SplitMenu(ElleFen.OutlineStream.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(CekSenet))),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandStream.SplitMenu(CekSenet)),
                ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(CekSenet))),
                ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_SAYFA), ElleFen.IconSet.SplitMenu(69536))), ElleFen.IconSet.SplitMenu(69540)), ElleFen.NodeService.SplitMenu(8725))),
                ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_SAYFA), ElleFen.IconSet.SplitMenu(69544))), ElleFen.IconSet.SplitMenu(69548)), ElleFen.NodeService.SplitMenu(8986))),
                ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_SAYFA), ElleFen.IconSet.SplitMenu(69552))), ElleFen.IconSet.SplitMenu(69556)), ElleFen.NodeService.SplitMenu(8743))))

            ' ReferenceScope receives doo, e and a fixed number, followed by fifteen form values
            ' in three groups of five. Each group begins with two values from one source
            ' (StubSettings, DriveSet, NodeList) and then adds three single values, so the
            ' argument order must be kept group by group.
            ElleFen.ReferenceScope.SplitMenu(ElleFen.SelectionLoader.doo, e, ElleFen.IconSet.SplitMenu(69560),
                ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubSettings.SplitMenu(CekSenet))),
                ElleFen.ClientLayout.SplitMenu(ElleFen.StubSettings.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionSettings.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileDictionary.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandInvoker.SplitMenu(CekSenet)),
                ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.DriveSet.SplitMenu(CekSenet))),
                ElleFen.ClientLayout.SplitMenu(ElleFen.DriveSet.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.DeviceTree.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.StoreSite.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.DatabaseAttribute.SplitMenu(CekSenet)),
                ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.NodeList.SplitMenu(CekSenet))),
                ElleFen.ClientLayout.SplitMenu(ElleFen.NodeList.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.ClientService.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.MemoryOptions.SplitMenu(CekSenet)),
                ElleFen.AssemblyInfo.SplitMenu(ElleFen.ProcessEventArgs.SplitMenu(CekSenet)))

            Dim DS_MST As DataSet
            DS_MST = ElleFen.SymbolScope.SplitMenu()
            ' DS_MST is loaded from e with its own prefix and suffix (213418, 213602) instead of
            ' the 2067 suffix used by the other loads.
            DS_MST = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(213418), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(213602)))

            ' ViewConverter reads the DS_MST field for 62285, the same string used for the DS_ODM
            ' field earlier. It also takes a fixed number converted by FunctionInvoker and two
            ' values from ActionSet, the same form part whose value keyed the DS_SAYFA load.
            ElleFen.ViewConverter.SplitMenu(ElleFen.SelectionLoader.doo, e,
                ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MST), ElleFen.IconSet.SplitMenu(69564))), ElleFen.IconSet.SplitMenu(69568)), ElleFen.NodeService.SplitMenu(62285))),
                ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(CekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(CekSenet)))),
                ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(69572)),
                ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(CekSenet))),
                ElleFen.ClientLayout.SplitMenu(ElleFen.ActionSet.SplitMenu(CekSenet)),
                ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(CekSenet))))

            ' This closing AssistantQueue call has the same shape as the earlier one, but it takes
            ' its value from ActionSet instead of DS and ends with the value for 69576 instead of
            ' 69492.
            ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(CekSenet))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(CekSenet))), ElleFen.IconSet.SplitMenu(69576))

            CekSenet = ElleFen.DatabaseScopePartitionSettings.nextVersion
        End Sub

    End Class
End Namespace
