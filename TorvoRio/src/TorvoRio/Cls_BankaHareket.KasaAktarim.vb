' Drives paired bank-side and cash-box-side updates from the values held by the shared
' BANKA_HAREKET_EKLE form. Each routine first stores a fetched number in SelectionLoader.dpd and
' logs the operation. It then loads the bank row and the cash-box row for the given IDs and
' applies one write to each, through SelectionLoader.dok and SelectionLoader.doi. Next it loads
' movement rows keyed by two form values and finishes with one movement write per side. State
' passes only through SelectionLoader fields, the form instance and nextVersion, and later steps
' read datasets filled by earlier ones, so the order matters. JoinToolbox and CleanClient follow
' the same sequence but call different write helpers and pass different lookup keys.
Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' bankaID both seeds the number fetched into dpd and selects the bank row, while kasaID is
    ''' used only to load the cash-box row. Nothing is returned; the result is the logging call plus
    ''' the four write calls, and an exception from any of them propagates with no local handling.
    ''' </summary>
    Friend Sub JoinToolbox(ByVal bankaID As Long, ByVal kasaID As Long)
        ' Uses the My.Forms default instance, so every value read below is whatever that shared
        ' form currently holds; the routine reads it without showing it.
        Dim frm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' dpd is a shared field, and kayitID copies it below, so this assignment must come before
        ' that copy. The same named key passed here is later used for the bank account column,
        ' which ties the fetched number to that column.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(bankaID, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        Dim islemAciklama As String = ElleFen.NodeService.SplitMenu(203770)
        Dim islemTablo As String = ElleFen.NodeService.SplitMenu(202886)
        ' The info ID and the operation type come from numeric lookups rather than literals, and
        ' CleanClient uses different lookup keys for them.
        Dim islemBilgiID As Integer = ElleFen.IconSet.SplitMenu(63828)
        Dim islemTuru As Integer = ElleFen.IconSet.SplitMenu(63832)
        Dim kayitID As Long = ElleFen.SelectionLoader.dpd
        Dim bankaVeri, kasaVeri, bankaHareketVeri, kasaHareketVeri As DataSet
        ' The form date is read once to build the first date text. It is then read again before
        ' logging, so the second text passed to IslemKaydet comes from a fresh read of the same
        ' form value.
        Dim tarih As Date = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        Dim tarihMetni As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(tarih))
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        ' Logging happens before any data is loaded or written, so this entry is already in place
        ' if a later call throws.
        ElleFen.SelectionLoader.IslemKaydet(islemAciklama, islemTablo, islemBilgiID, islemTuru, kayitID, tarihMetni, ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(tarih)))

        bankaVeri = ElleFen.SymbolScope.SplitMenu()
        ' The bank query is assembled by StubList from bankaID placed between a fixed lookup
        ' string and a suffix key, and every query in this file ends with that same suffix.
        ' BuilderSettings turns the result into the DataSet.
        bankaVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(203831), ElleFen.DeviceResolver.SplitMenu(bankaID), ElleFen.NodeService.SplitMenu(2067)))
        ' First bank-side write on dok. Its target value is drawn from bankaVeri through two
        ' numeric lookups and one named lookup, then converted by NetworkQueue. The next argument
        ' names a column, the third pairs nextVersion with a second value from the same row
        ' through Selection, and the last argument is True only when its IconSet lookup is
        ' nonzero.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaVeri), ElleFen.IconSet.SplitMenu(63836))), ElleFen.IconSet.SplitMenu(63840)), ElleFen.NodeService.SplitMenu(61463))),
            ElleFen.NodeService.SplitMenu(4257),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaVeri), ElleFen.IconSet.SplitMenu(63844))), ElleFen.IconSet.SplitMenu(63848)), ElleFen.NodeService.SplitMenu(89165)))),
            ElleFen.IconSet.SplitMenu(63852) <> 0)

        kasaVeri = ElleFen.SymbolScope.SplitMenu()
        ' The cash-box row is loaded the same way as the bank row, with its own prefix key and the
        ' shared suffix.
        kasaVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(203997), ElleFen.DeviceResolver.SplitMenu(kasaID), ElleFen.NodeService.SplitMenu(2067)))
        ' Mirror of the bank write, sent to doi. Its column key is the same one later used to read
        ' the first value from kasaHareketVeri, so the write and the movement read refer to the
        ' same column.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(63856))), ElleFen.IconSet.SplitMenu(63860)), ElleFen.NodeService.SplitMenu(61190))),
            ElleFen.NodeService.SplitMenu(26465),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(63864))), ElleFen.IconSet.SplitMenu(63868)), ElleFen.NodeService.SplitMenu(61231)))),
            ElleFen.IconSet.SplitMenu(63872) <> 0)

        bankaHareketVeri = ElleFen.SymbolScope.SplitMenu()
        ' The movement query is keyed by a value taken from the form (MenuSite over
        ' MethodList(frm)), not by bankaID. Two nested LineManager calls combine that key with a
        ' fixed prefix and the shared suffix before Selection and BuilderSettings build the
        ' DataSet.
        bankaHareketVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(4093), ElleFen.MenuSite.SplitMenu(ElleFen.MethodList.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(2067))))
        ' Second write on dok. It targets the form key itself, converted by NetworkQueue, and uses
        ' the same column key as the first bank write. It pairs nextVersion with a value read from
        ' ContextInvoker(frm).
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.MethodList.SplitMenu(frm))),
            ElleFen.NodeService.SplitMenu(4257),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.IconSet.SplitMenu(63876) <> 0)

        ' dok is assigned to a Class_SQL_Banka variable, so whatever object it holds must convert
        ' to that type, or the assignment fails at run time.
        Dim sqlBanka As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        ' The account ID is read from bankaVeri as loaded earlier, not re-queried after the bank
        ' writes. Its named lookup uses the same key as bankaAlan, so the ID and the column name
        ' passed with it stay matched.
        Dim bankaHesapID As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaVeri), ElleFen.IconSet.SplitMenu(63880))), ElleFen.IconSet.SplitMenu(63884)), ElleFen.NodeService.SplitMenu(61559)))
        Dim bankaAlan As String = ElleFen.NodeService.SplitMenu(61559)
        ' The movement date text is built from two different form sources. The ActionEditor value
        ' becomes bankaTarihMetni, then tarih is replaced by the ConnectionService value, and
        ' EditorInfo renders that replacement as the third piece given to StubList.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        Dim bankaTarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        ' The cash-box side uses the same separator key.
        Dim bankaAyrac As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ConnectionService.SplitMenu(frm))
        ' Bank movement write. It receives the SQL object, the account ID and its column key, and
        ' the combined date text. It also receives firstCaption, a fixed text key shared with the
        ' cash-box write, a form value and the nextVersion pair. The last three arguments come
        ' from bankaHareketVeri, and the first of them is read under the same column key used by
        ' both dok writes.
        ElleFen.OptionsAttribute.SplitMenu(sqlBanka, bankaHesapID, bankaAlan,
            ElleFen.StubList.SplitMenu(bankaTarihMetni, bankaAyrac, ElleFen.EditorInfo.SplitMenu(tarih)),
            ElleFen.SelectionLoader.firstCaption,
            ElleFen.NodeService.SplitMenu(203009),
            ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileManager.SplitMenu(frm)),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaHareketVeri), ElleFen.IconSet.SplitMenu(63888))), ElleFen.IconSet.SplitMenu(63892)), ElleFen.NodeService.SplitMenu(4257))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaHareketVeri), ElleFen.IconSet.SplitMenu(63896))), ElleFen.IconSet.SplitMenu(63900)), ElleFen.NodeService.SplitMenu(4274))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaHareketVeri), ElleFen.IconSet.SplitMenu(63904))), ElleFen.IconSet.SplitMenu(63908)), ElleFen.NodeService.SplitMenu(4328))))

        kasaHareketVeri = ElleFen.SymbolScope.SplitMenu()
        ' Cash-box movement rows are keyed by DomainSet(frm) rather than MethodList(frm), with
        ' their own prefix key.
        kasaHareketVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(204157), ElleFen.MenuSite.SplitMenu(ElleFen.DomainSet.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(2067))))
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.DomainSet.SplitMenu(frm))),
            ElleFen.NodeService.SplitMenu(26465),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.IconSet.SplitMenu(63912) <> 0)

        ' As with dok, doi must hold an object convertible to Class_SQL_Kasa.
        Dim sqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' Mirrors the bank side: the account ID is read from kasaVeri under the same key that
        ' kasaAlan passes as the column name.
        Dim kasaHesapID As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(63916))), ElleFen.IconSet.SplitMenu(63920)), ElleFen.NodeService.SplitMenu(61268)))
        Dim kasaAlan As String = ElleFen.NodeService.SplitMenu(61268)
        ' Both form values are re-read so the cash-box date text is built exactly like the bank
        ' one, from the form's current contents.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        Dim kasaTarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim kasaAyrac As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ConnectionService.SplitMenu(frm))
        ' Cash-box movement write. Its last three values come from kasaHareketVeri; the first uses
        ' the doi column key, and the other two use keys distinct from the bank side.
        ElleFen.AssemblyHelper.SplitMenu(sqlKasa, kasaHesapID, kasaAlan,
            ElleFen.StubList.SplitMenu(kasaTarihMetni, kasaAyrac, ElleFen.EditorInfo.SplitMenu(tarih)),
            ElleFen.SelectionLoader.firstCaption,
            ElleFen.NodeService.SplitMenu(203009),
            ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileManager.SplitMenu(frm)),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaHareketVeri), ElleFen.IconSet.SplitMenu(63924))), ElleFen.IconSet.SplitMenu(63928)), ElleFen.NodeService.SplitMenu(26465))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaHareketVeri), ElleFen.IconSet.SplitMenu(63932))), ElleFen.IconSet.SplitMenu(63936)), ElleFen.NodeService.SplitMenu(52214))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaHareketVeri), ElleFen.IconSet.SplitMenu(63940))), ElleFen.IconSet.SplitMenu(63944)), ElleFen.NodeService.SplitMenu(52233))))
        frm = ElleFen.FormFactoryPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Takes the same inputs and form and runs the same step order as JoinToolbox. It logs with a
    ''' different description key and routes each write through StreamTable, MenuSettings,
    ''' TextFileLayout and PageProvider, with several different field and text keys. The reads here
    ''' depend on the same ordering as there.
    ''' </summary>
    Friend Sub CleanClient(ByVal bankaID As Long, ByVal kasaID As Long)
        Dim frm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' Writes the shared dpd field just as JoinToolbox does, so if both routines run, dpd keeps
        ' the value from the later call.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(bankaID, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        ' Only the description key differs from the JoinToolbox log step; the table key is the
        ' same.
        Dim islemAciklama As String = ElleFen.NodeService.SplitMenu(204272)
        Dim islemTablo As String = ElleFen.NodeService.SplitMenu(202886)
        Dim islemBilgiID As Integer = ElleFen.IconSet.SplitMenu(63948)
        Dim islemTuru As Integer = ElleFen.IconSet.SplitMenu(63952)
        Dim kayitID As Long = ElleFen.SelectionLoader.dpd
        Dim bankaVeri, kasaVeri, bankaHareketVeri, kasaHareketVeri As DataSet
        Dim tarih As Date = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        Dim tarihMetni As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(tarih))
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        ElleFen.SelectionLoader.IslemKaydet(islemAciklama, islemTablo, islemBilgiID, islemTuru, kayitID, tarihMetni, ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(tarih)))

        bankaVeri = ElleFen.SymbolScope.SplitMenu()
        bankaVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(203831), ElleFen.DeviceResolver.SplitMenu(bankaID), ElleFen.NodeService.SplitMenu(2067)))
        ' Bank write through StreamTable. The second value read from the bank row uses a different
        ' named key from the one JoinToolbox uses.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaVeri), ElleFen.IconSet.SplitMenu(63956))), ElleFen.IconSet.SplitMenu(63960)), ElleFen.NodeService.SplitMenu(61463))),
            ElleFen.NodeService.SplitMenu(4257),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaVeri), ElleFen.IconSet.SplitMenu(63964))), ElleFen.IconSet.SplitMenu(63968)), ElleFen.NodeService.SplitMenu(61508)))),
            ElleFen.IconSet.SplitMenu(63972) <> 0)

        kasaVeri = ElleFen.SymbolScope.SplitMenu()
        kasaVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(203997), ElleFen.DeviceResolver.SplitMenu(kasaID), ElleFen.NodeService.SplitMenu(2067)))
        ' Cash-box write through MenuSettings, again with its own key for the second value read
        ' from the row.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(63976))), ElleFen.IconSet.SplitMenu(63980)), ElleFen.NodeService.SplitMenu(61190))),
            ElleFen.NodeService.SplitMenu(26465),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(63984))), ElleFen.IconSet.SplitMenu(63988)), ElleFen.NodeService.SplitMenu(86163)))),
            ElleFen.IconSet.SplitMenu(63992) <> 0)

        bankaHareketVeri = ElleFen.SymbolScope.SplitMenu()
        ' The bank movement query uses the same prefix key and form source as in JoinToolbox.
        bankaHareketVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(4093), ElleFen.MenuSite.SplitMenu(ElleFen.MethodList.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(2067))))
        ' Second StreamTable call on dok, targeting the form key with the bank movement column
        ' key.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.MethodList.SplitMenu(frm))),
            ElleFen.NodeService.SplitMenu(4257),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.IconSet.SplitMenu(63996) <> 0)

        Dim sqlBanka As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        Dim bankaHesapID As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaVeri), ElleFen.IconSet.SplitMenu(64000))), ElleFen.IconSet.SplitMenu(64004)), ElleFen.NodeService.SplitMenu(61559)))
        Dim bankaAlan As String = ElleFen.NodeService.SplitMenu(61559)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        Dim bankaTarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim bankaAyrac As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ConnectionService.SplitMenu(frm))
        ' Bank movement write through TextFileLayout. The text key here differs from the one
        ' passed to the cash-box movement write, whereas JoinToolbox passes one key to both.
        ElleFen.TextFileLayout.SplitMenu(sqlBanka, bankaHesapID, bankaAlan,
            ElleFen.StubList.SplitMenu(bankaTarihMetni, bankaAyrac, ElleFen.EditorInfo.SplitMenu(tarih)),
            ElleFen.SelectionLoader.firstCaption,
            ElleFen.NodeService.SplitMenu(203099),
            ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileManager.SplitMenu(frm)),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaHareketVeri), ElleFen.IconSet.SplitMenu(64008))), ElleFen.IconSet.SplitMenu(64012)), ElleFen.NodeService.SplitMenu(4257))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaHareketVeri), ElleFen.IconSet.SplitMenu(64016))), ElleFen.IconSet.SplitMenu(64020)), ElleFen.NodeService.SplitMenu(4274))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bankaHareketVeri), ElleFen.IconSet.SplitMenu(64024))), ElleFen.IconSet.SplitMenu(64028)), ElleFen.NodeService.SplitMenu(4328))))

        kasaHareketVeri = ElleFen.SymbolScope.SplitMenu()
        ' The cash-box movement query uses a different prefix key from JoinToolbox, while the bank
        ' movement prefix is shared between the two routines.
        kasaHareketVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.DomainSet.SplitMenu(frm))), ElleFen.NodeService.SplitMenu(2067))))
        ' Second MenuSettings call on doi, with the same column key as the first cash-box write.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi,
            ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.DomainSet.SplitMenu(frm))),
            ElleFen.NodeService.SplitMenu(26465),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.IconSet.SplitMenu(64032) <> 0)

        Dim sqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' Read under the same key as kasaAlan, as on the bank side.
        Dim kasaHesapID As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(64036))), ElleFen.IconSet.SplitMenu(64040)), ElleFen.NodeService.SplitMenu(61268)))
        Dim kasaAlan As String = ElleFen.NodeService.SplitMenu(61268)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ActionEditor.SplitMenu(frm))
        Dim kasaTarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim kasaAyrac As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.ConnectionService.SplitMenu(frm))
        ' Cash-box movement write through PageProvider. It takes its own text key, and its last
        ' three values come from kasaHareketVeri under the same keys JoinToolbox uses.
        ElleFen.PageProvider.SplitMenu(sqlKasa, kasaHesapID, kasaAlan,
            ElleFen.StubList.SplitMenu(kasaTarihMetni, kasaAyrac, ElleFen.EditorInfo.SplitMenu(tarih)),
            ElleFen.SelectionLoader.firstCaption,
            ElleFen.NodeService.SplitMenu(203132),
            ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileManager.SplitMenu(frm)),
            ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ContextInvoker.SplitMenu(frm))),
            ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaHareketVeri), ElleFen.IconSet.SplitMenu(64044))), ElleFen.IconSet.SplitMenu(64048)), ElleFen.NodeService.SplitMenu(26465))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaHareketVeri), ElleFen.IconSet.SplitMenu(64052))), ElleFen.IconSet.SplitMenu(64056)), ElleFen.NodeService.SplitMenu(52214))),
            ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaHareketVeri), ElleFen.IconSet.SplitMenu(64060))), ElleFen.IconSet.SplitMenu(64064)), ElleFen.NodeService.SplitMenu(52233))))
        frm = ElleFen.FormFactoryPartitionSettings.nextVersion
    End Sub
End Class
End Namespace
