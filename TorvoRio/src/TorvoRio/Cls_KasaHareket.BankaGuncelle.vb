' Two Friend procedures of Cls_KasaHareket follow one fixed sequence, driven by the default
' KASA_HAREKET_EKLE form instance and two Long keys, e and m. Each first stores the result of
' SelectionLoader.SonNumaraGetir in the shared field SelectionLoader.dpd and passes it to
' IslemKaydet. It then loads one DataSet keyed by e and one keyed by m. Those DataSets, and
' further DataSets built from form values, feed calls that fill the shared fields
' SelectionLoader.doi and SelectionLoader.dok. These are then read back as a Class_SQL_Kasa and a
' Class_SQL_Banka and passed, with date text and form values, to one final call each.
Namespace TorvoRio
Partial Public Class Cls_KasaHareket
    ''' <summary>
    ''' Runs the sequence with MenuSettings and StreamTable filling doi and dok, and with
    ''' PageProvider and TextFileLayout as the two final calls. The body only reads the form
    ''' instance and never displays it, so the form must already hold the values to be saved.
    ''' </summary>
    Friend Sub ShowDialog(e As Long, m As Long)
        ' My.Forms returns the project's default instance, so every frm access below reads the
        ' same live form, including DT_TARIH and the values reached through ActionContext,
        ' EmulatorContext, ActivatorList, XmlFileSettings and PageDictionary.
        Dim frm As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' dpd must be set before IslemKaydet because that call receives it as an argument. e is
        ' the only caller value used here; m is not used until dsBanka is loaded.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(61268), ElleFen.NodeService.SplitMenu(167474))
        ' The two IconSet results are converted with CType to the ISLEM_BILGI_ID and
        ' ViewSerializer types that IslemKaydet's parameters require, and Nothing fills one
        ' argument slot.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(204272), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(87368), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(87372), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim dsKasa As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' StubList joins three pieces into one argument, with e converted by DeviceResolver in the
        ' middle. BuilderSettings turns that into the DataSet that replaces the one created on the
        ' line above.
        dsKasa = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(251445), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        Dim dsBanka As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Same pattern as dsKasa but keyed by m. Both DataSets must be loaded before the next two
        ' calls, which read from them.
        dsBanka = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(251768), ElleFen.DeviceResolver.SplitMenu(m), ElleFen.NodeService.SplitMenu(2067)))
        ' Fills doi using two values read from dsKasa. Each value comes through the same chain
        ' (OptionsManager, DirectoryContext, FileStream, PartitionInvoker, PcitureQueue),
        ' differing only in its numeric arguments and final string key. NetworkQueue ends the
        ' chain where a Long is wanted, as kasaDeger shows, and Selection ends it elsewhere. The
        ' last argument becomes a Boolean through the <> 0 comparison.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasa), ElleFen.IconSet.SplitMenu(87376))), ElleFen.IconSet.SplitMenu(87380)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasa), ElleFen.IconSet.SplitMenu(87384))), ElleFen.IconSet.SplitMenu(87388)), ElleFen.NodeService.SplitMenu(86163)))), ElleFen.IconSet.SplitMenu(87392) <> 0)
        ' Same step for dok from dsBanka through StreamTable. Because doi and dok are shared
        ' fields, each run of either procedure passes them again, starting from whatever an
        ' earlier run left there.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBanka), ElleFen.IconSet.SplitMenu(87396))), ElleFen.IconSet.SplitMenu(87400)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBanka), ElleFen.IconSet.SplitMenu(87404))), ElleFen.IconSet.SplitMenu(87408)), ElleFen.NodeService.SplitMenu(61508)))), ElleFen.IconSet.SplitMenu(87412) <> 0)
        Dim dsKasaDetay As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The query text combines a NodeService string, a form value reached through ActionContext
        ' and MenuSite, and another string. That same form value is passed again to MenuSettings
        ' on the next line.
        dsKasaDetay = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(204157), ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(2067))))
        ' doi is passed a second time, now with form values instead of dsKasa values. sqlKasa is
        ' read only after both fills, so any reorder that moves the read earlier would skip this
        ' step.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.IconSet.SplitMenu(87416) <> 0)
        ' sqlKasa takes doi as it stands after both fills and must convert to Class_SQL_Kasa.
        Dim sqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' Reads from dsKasa with the same key string that kasaAlan holds below, so the final call
        ' receives both a value and the key it was read with.
        Dim kasaDeger As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasa), ElleFen.IconSet.SplitMenu(87420))), ElleFen.IconSet.SplitMenu(87424)), ElleFen.NodeService.SplitMenu(61268)))
        Dim kasaAlan As String = ElleFen.NodeService.SplitMenu(61268)
        Dim dsBankaDetay As DataSet
        ' The DT_TARIH value is needed only as text. tarih is overwritten a few lines later, so
        ' the text has to be built first.
        Dim tarih As DateTime = ElleFen.PageStack.SplitMenu(frm.DT_TARIH)
        Dim tarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim ekMetin As String = ElleFen.NodeService.SplitMenu(1259)
        ' tarih now takes a second date from the form through PageDictionary. StubList below joins
        ' the DT_TARIH text, ekMetin and this date, converted by EditorInfo, into a single
        ' argument.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(frm))
        ' Final cash step. PageProvider receives sqlKasa, the value and key from dsKasa, and the
        ' combined date text. It also gets SelectionLoader.firstCaption, form values, and three
        ' values read from dsKasaDetay by the chain used above: one through NetworkQueue and two
        ' through Selection.
        ElleFen.PageProvider.SplitMenu(sqlKasa, kasaDeger, kasaAlan, ElleFen.StubList.SplitMenu(tarihMetni, ekMetin, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203132), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(frm)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasaDetay), ElleFen.IconSet.SplitMenu(87428))), ElleFen.IconSet.SplitMenu(87432)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasaDetay), ElleFen.IconSet.SplitMenu(87436))), ElleFen.IconSet.SplitMenu(87440)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasaDetay), ElleFen.IconSet.SplitMenu(87444))), ElleFen.IconSet.SplitMenu(87448)), ElleFen.NodeService.SplitMenu(52233))))
        dsBankaDetay = ElleFen.SymbolScope.SplitMenu()
        ' Built like dsKasaDetay, but from a form value reached through EmulatorContext, with a
        ' single LineManager call and no trailing string piece.
        dsBankaDetay = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(208453), ElleFen.MenuSite.SplitMenu(ElleFen.EmulatorContext.SplitMenu(frm)))))
        ' dok is passed again with the EmulatorContext value, mirroring the second doi step,
        ' before sqlBanka reads it.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.EmulatorContext.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.IconSet.SplitMenu(87452) <> 0)
        Dim sqlBanka As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        ' bankaDeger and bankaAlan pair a value from dsBanka with the key used to read it,
        ' matching kasaDeger and kasaAlan on the cash side.
        Dim bankaDeger As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBanka), ElleFen.IconSet.SplitMenu(87456))), ElleFen.IconSet.SplitMenu(87460)), ElleFen.NodeService.SplitMenu(61559)))
        Dim bankaAlan As String = ElleFen.NodeService.SplitMenu(61559)
        ' DT_TARIH must be read again because tarih still holds the PageDictionary date from the
        ' cash step. Without this line, bankaTarihMetni would be built from that other date.
        tarih = ElleFen.PageStack.SplitMenu(frm.DT_TARIH)
        Dim bankaTarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim bankaEkMetin As String = ElleFen.NodeService.SplitMenu(1259)
        ' The second date is fetched again so EditorInfo converts the form's current value for the
        ' bank call.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(frm))
        ' Final bank step. TextFileLayout takes arguments in the same order PageProvider did, with
        ' sqlBanka, the dsBanka value and key, and three values read from dsBankaDetay.
        ElleFen.TextFileLayout.SplitMenu(sqlBanka, bankaDeger, bankaAlan, ElleFen.StubList.SplitMenu(bankaTarihMetni, bankaEkMetin, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203099), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(frm)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBankaDetay), ElleFen.IconSet.SplitMenu(87464))), ElleFen.IconSet.SplitMenu(87468)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBankaDetay), ElleFen.IconSet.SplitMenu(87472))), ElleFen.IconSet.SplitMenu(87476)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBankaDetay), ElleFen.IconSet.SplitMenu(87480))), ElleFen.IconSet.SplitMenu(87484)), ElleFen.NodeService.SplitMenu(4328))))
        frm = ElleFen.LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Returns nothing: its effects are the shared dpd, doi and dok fields and the calls it makes.
    ''' The steps match ShowDialog, but DockingPaneList and Registry fill doi and dok, and
    ''' AssemblyHelper and OptionsAttribute are the final calls. The IslemKaydet first argument and
    ''' several IconSet and NodeService indexes differ.
    ''' </summary>
    Friend Sub ExtractCommand(e As Long, m As Long)
        Dim frm As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' dpd is overwritten on every run, so calling both procedures leaves the value from
        ' whichever ran last.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(61268), ElleFen.NodeService.SplitMenu(167474))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(203770), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(87488), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(87492), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim dsKasa As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsKasa = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(251445), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        Dim dsBanka As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsBanka = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(251768), ElleFen.DeviceResolver.SplitMenu(m), ElleFen.NodeService.SplitMenu(2067)))
        ' DockingPaneList takes the same argument shape as MenuSettings in ShowDialog, but its
        ' Selection value is read with a different key string.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasa), ElleFen.IconSet.SplitMenu(87496))), ElleFen.IconSet.SplitMenu(87500)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasa), ElleFen.IconSet.SplitMenu(87504))), ElleFen.IconSet.SplitMenu(87508)), ElleFen.NodeService.SplitMenu(61231)))), ElleFen.IconSet.SplitMenu(87512) <> 0)
        ' Registry fills dok from dsBanka. As with doi, the read key inside its Selection argument
        ' differs from the one in ShowDialog.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBanka), ElleFen.IconSet.SplitMenu(87516))), ElleFen.IconSet.SplitMenu(87520)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBanka), ElleFen.IconSet.SplitMenu(87524))), ElleFen.IconSet.SplitMenu(87528)), ElleFen.NodeService.SplitMenu(89165)))), ElleFen.IconSet.SplitMenu(87532) <> 0)
        Dim dsKasaDetay As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The dsKasaDetay query starts from a different NodeService string than in ShowDialog,
        ' while the form value and closing string stay the same.
        dsKasaDetay = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(2067))))
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.IconSet.SplitMenu(87536) <> 0)
        Dim sqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' Read the same way as in ShowDialog, with only the IconSet indexes changed, so kasaDeger
        ' and kasaAlan still share one key.
        Dim kasaDeger As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasa), ElleFen.IconSet.SplitMenu(87540))), ElleFen.IconSet.SplitMenu(87544)), ElleFen.NodeService.SplitMenu(61268)))
        Dim kasaAlan As String = ElleFen.NodeService.SplitMenu(61268)
        Dim dsBankaDetay As DataSet
        Dim tarih As DateTime = ElleFen.PageStack.SplitMenu(frm.DT_TARIH)
        Dim tarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim ekMetin As String = ElleFen.NodeService.SplitMenu(1259)
        ' As before, tarih moves to the PageDictionary date after DT_TARIH has been turned into
        ' text.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(frm))
        ' AssemblyHelper receives the cash arguments in the same order as PageProvider, apart from
        ' a different NodeService string in the sixth position.
        ElleFen.AssemblyHelper.SplitMenu(sqlKasa, kasaDeger, kasaAlan, ElleFen.StubList.SplitMenu(tarihMetni, ekMetin, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203009), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(frm)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasaDetay), ElleFen.IconSet.SplitMenu(87548))), ElleFen.IconSet.SplitMenu(87552)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasaDetay), ElleFen.IconSet.SplitMenu(87556))), ElleFen.IconSet.SplitMenu(87560)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKasaDetay), ElleFen.IconSet.SplitMenu(87564))), ElleFen.IconSet.SplitMenu(87568)), ElleFen.NodeService.SplitMenu(52233))))
        dsBankaDetay = ElleFen.SymbolScope.SplitMenu()
        ' Unlike ShowDialog, this query uses two LineManager calls and ends with an empty string
        ' instead of a NodeService piece.
        dsBankaDetay = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(251910), ElleFen.MenuSite.SplitMenu(ElleFen.EmulatorContext.SplitMenu(frm))), "")))
        ' dok is passed a second time with the EmulatorContext value before sqlBanka reads it.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.EmulatorContext.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.IconSet.SplitMenu(87572) <> 0)
        Dim sqlBanka As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        Dim bankaDeger As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBanka), ElleFen.IconSet.SplitMenu(87576))), ElleFen.IconSet.SplitMenu(87580)), ElleFen.NodeService.SplitMenu(61559)))
        Dim bankaAlan As String = ElleFen.NodeService.SplitMenu(61559)
        ' DT_TARIH is re-read so the bank date text does not use the PageDictionary date left in
        ' tarih.
        tarih = ElleFen.PageStack.SplitMenu(frm.DT_TARIH)
        Dim bankaTarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim bankaEkMetin As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(frm))
        ' OptionsAttribute receives the bank arguments in the same order as TextFileLayout, with
        ' the three dsBankaDetay values read by the same keys.
        ElleFen.OptionsAttribute.SplitMenu(sqlBanka, bankaDeger, bankaAlan, ElleFen.StubList.SplitMenu(bankaTarihMetni, bankaEkMetin, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(251320), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(frm)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(frm))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBankaDetay), ElleFen.IconSet.SplitMenu(87584))), ElleFen.IconSet.SplitMenu(87588)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBankaDetay), ElleFen.IconSet.SplitMenu(87592))), ElleFen.IconSet.SplitMenu(87596)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsBankaDetay), ElleFen.IconSet.SplitMenu(87600))), ElleFen.IconSet.SplitMenu(87604)), ElleFen.NodeService.SplitMenu(4328))))
        frm = ElleFen.LineTablePartitionSettings.nextVersion
    End Sub
End Class
End Namespace
