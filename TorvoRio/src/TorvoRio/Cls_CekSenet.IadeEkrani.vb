' Opens and fills the CEK_SENET_IADE form from data loaded with the argument e, and picks what to
' load and show from a number read out of that data. SplitMenu is the one Friend Sub this partial
' piece adds to Cls_CekSenet. It first stores e in ElleFen.SymbolService.fis_No and queries _yeni.
' It then computes fark as BelgeNo minus a looked-up value and, if fark is in range, runs a Select
' Case on it. Each branch reloads ds, writes values into the My.Forms default instance of the
' form, and in some branches checks m either to stop with a message box or to carry on. Shared
' state is limited to fis_No, the My.Forms default instance and the local data sets.
Namespace TorvoRio
Partial Public Class Cls_CekSenet
    ''' <summary>
    ''' Takes e, which is passed to every query in the method through ElleFen.DeviceResolver, and m,
    ''' a Byte compared against looked-up values to pick a path. Nothing is returned; the effects
    ''' are the fis_No assignment, the values written onto the form and, on the blocked paths, a
    ''' message box. Callers must supply the same e the rest of the form filling expects, because
    ''' _yeni and every reload of ds are built from it.
    ''' </summary>
    Friend Sub SplitMenu(ByVal e As Long, ByVal m As Byte)
        ' This assignment comes before any query runs. Any code reached later in this call that
        ' reads ElleFen.SymbolService.fis_No therefore sees this e and not a value left from an
        ' earlier call. It is shared state, so a second call overwrites it.
        ElleFen.SymbolService.fis_No = e
        Dim _yeni As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' _yeni is the first data set built from e, and the rest of the method reads it: satirlar,
        ' BelgeNo, the inner comparisons of the 14 to 19 branch and the StreamProvider values in
        ' the 12, 13 and 14 to 19 branches. Unlike ds, _yeni is never reloaded, so every branch
        ' sees the same snapshot taken here.
        _yeni = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(220890), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(220386)))
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim _BelgeAyarlari As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The chain ElleFen.OptionsManager, ElleFen.DirectoryContext and ElleFen.FileStream yields
        ' a DataRowCollection, as the declared type of satirlar shows. The same chain, with other
        ' lookup arguments, opens almost every value read below, from either _yeni or ds. satirlar
        ' itself is reset at the end of the method.
        Dim satirlar As DataRowCollection = ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(71876)))

        ' BelgeNo is a Long read out of _yeni through a longer version of the row chain above,
        ' with ElleFen.BitmapSite producing the final number. Its value alone decides, through
        ' fark, which branch of the Select Case runs. If the chain's result cannot be held in a
        ' Long, the failure happens here, before the form is touched.
        Dim BelgeNo As Long = ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(71880))), ElleFen.IconSet.SplitMenu(71884)), ElleFen.NodeService.SplitMenu(61000))))
        ' fark shifts BelgeNo down by a looked-up base so that the Case labels are small offsets.
        ' For example, if BelgeNo were 1012 and the subtracted value 1000, fark would be 12 and
        ' the Case 12, 13 branch would run. Long subtraction in Visual Basic is overflow-checked
        ' by default, so a BelgeNo near Long.MinValue would raise OverflowException instead of
        ' wrapping.
        Dim fark As Long = BelgeNo - ElleFen.IconSet.SplitMenu(71888)

        ' A negative fark, or one above the looked-up upper bound, skips the whole Select Case. No
        ' form is opened and no message is shown; control goes straight to the satirlar reset. For
        ' example, with the base from the example above, a BelgeNo of 995 gives fark -5 and
        ' nothing happens. A fark inside the bound that no Case label lists also falls through
        ' silently.
        If fark >= 0 AndAlso fark <= ElleFen.IconSet.SplitMenu(71892) Then
            ' The Case labels do not overlap, so their order in the source does not change which
            ' branch runs. Values 0, 1, 2, 3, 12 and 13 open the form whatever m is. Values 4 to
            ' 11 and 14 to 19 first check m against one value to block and against another to
            ' proceed. This second group does nothing at all when m matches neither value.
            Select Case fark
                ' Case 0 is the base layout that cases 1, 2 and 3 copy with small changes. The
                ' form is filled, the local reference is dropped, and then a branch on m decides
                ' how the member reached through ElleFen.QueueService is set.
                Case 0
                    ds = ElleFen.SymbolScope.SplitMenu()
                    ' ds is rebuilt from e here, not shared from the method start. So every branch
                    ' that fills the form works on a fresh query run at that moment. Cases 3 and
                    ' 11 build it with a different first argument to ElleFen.PageInvoker; all
                    ' other branches use the same one.
                    ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                    ' My.Forms.CEK_SENET_IADE returns the project's default instance of the form
                    ' and creates one if none exists or the last one was disposed. iadeFormu is
                    ' only a second reference to that same object. The values set through it are
                    ' therefore visible when later lines go through My.Forms directly.
                    Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                    ' Each of these calls follows the same shape: a member of the form, reached
                    ' through an ElleFen accessor such as GroupDictionary, is passed together with
                    ' a value to ElleFen.PartitionScope. The value is read from ds through the row
                    ' chain and passed through ElleFen.Selection. Changing the lookup arguments
                    ' changes which value lands in which member.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71896))), ElleFen.IconSet.SplitMenu(71900)), ElleFen.NodeService.SplitMenu(90632))))
                    ' This value goes through ElleFen.ServerInfo and ElleFen.ContextStack with a
                    ' DateFormat argument cast from a looked-up number. The CType only
                    ' reinterprets that number as the enum, so an out-of-range number still
                    ' converts without error and its effect depends on ElleFen.ContextStack.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71904))), ElleFen.IconSet.SplitMenu(71908)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(71912), DateFormat)))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71916))), ElleFen.IconSet.SplitMenu(71920)), ElleFen.NodeService.SplitMenu(71700))))
                    ' The value read from ds is wrapped twice. ElleFen.DirectoryStack receives the
                    ' member nextVersion, the inner ElleFen.Selection result, and a
                    ' Class1.FORMATLAMATIPI cast from a looked-up number. Its result is then
                    ' passed through ElleFen.Selection again before ElleFen.PartitionScope stores
                    ' it on the member reached through ElleFen.DiskEventArgs.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71924))), ElleFen.IconSet.SplitMenu(71928)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(71932), Class1.FORMATLAMATIPI))))
                    ' Unlike the members above, this one gets a value from ElleFen.NodeService
                    ' alone, not from ds. So it does not change with the data. Each branch passes
                    ' its own NodeService argument here, which is the main thing that tells the
                    ' branches' forms apart.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221410))
                    ' The boolean is formed by testing a looked-up number against zero, so any
                    ' non-zero lookup gives True and zero gives False. It is passed with the
                    ' member reached through ElleFen.DeviceDictionary to
                    ' ElleFen.MenuItemConverter.
                    ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(71936) <> 0)
                    ' ElleFen.ProcessTree takes the form object itself and a looked-up value. It
                    ' runs after all member values are set, so whatever it does acts on a fully
                    ' filled form.
                    ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(71940))
                    ' Only the local reference is replaced here; the default instance in My.Forms
                    ' is not affected. That is why the lines below can keep working on the same
                    ' form through My.Forms.CEK_SENET_IADE after iadeFormu has been cleared.
                    iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                    ' m is compared against two different looked-up values. If m equals neither,
                    ' neither call below runs. The member reached through ElleFen.QueueService
                    ' then keeps whatever value the form already had, and the rest of the branch
                    ' still runs.
                    If m = ElleFen.IconSet.SplitMenu(71944) Then
                        ' On this path the value comes from ElleFen.SelectionLoader.IslemAdiGetir,
                        ' given a Class_KayitGoster.ISLEM_BILGI_ID cast from a looked-up number.
                        ' It does not come from ds, so it is the same whatever record e selects.
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(71948), Class_KayitGoster.ISLEM_BILGI_ID)))
                    ElseIf m = ElleFen.IconSet.SplitMenu(71952) Then
                        ' On this path the value is read from ds through the row chain instead of
                        ' from IslemAdiGetir, so it follows the record. It is paired with the
                        ' ElleFen.Dialog call below, which runs only on this path.
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71956))), ElleFen.IconSet.SplitMenu(71960)), ElleFen.NodeService.SplitMenu(90595))))
                        ' The boolean is again a non-zero test on a looked-up number. Because it
                        ' sits inside the ElseIf, the member reached through ElleFen.MenuItemType
                        ' is left untouched when m takes the first value.
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(71964) <> 0)
                    End If
                    ' This runs on both m paths and when m matches neither value. The argument
                    ' passed to ElleFen.NodeService here is shared by cases 0, 1, 12 and 13, while
                    ' cases 2 and 3 pass a different one.
                    ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                    ' ElleFen.PackageQueue returns a value the ternary If treats as a Boolean. The
                    ' If turns it into 1 or 0 so it can be compared with the looked-up number. The
                    ' comparison holds only when that number is exactly the 1 or 0 produced, so
                    ' any other lookup value makes the block unreachable.
                    If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(71968) Then
                        ' ElleFen.ActivityTable receives the form's default instance and returns a
                        ' DialogResult. It runs last in the branch, after every member has been
                        ' set, so the form is complete by the time this call is made.
                        Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                    End If
                ' For fark 4 to 8, m takes on a different role from case 0. One value of m stops
                ' the operation with a message, and another lets the form open with the same
                ' filling as case 0. The existing comment names the first purpose.
                Case 4, 5, 6, 7, 8
                    'KAYIT YENİ EKLEMEDE ENGELLEME
                    If m = ElleFen.IconSet.SplitMenu(71972) Then
                        ' ElleFen.PartitionTable receives a message from ElleFen.NodeService, a
                        ' MsgBoxStyle cast from a looked-up number, and a third argument, and it
                        ' returns a MsgBoxResult. Whatever the user picks, the Return below ends
                        ' the method. So the form is never filled on this path.
                        Dim sonuc As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(221464), CType(ElleFen.IconSet.SplitMenu(71976), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        ' Returning here also skips the satirlar reset at the end of the method,
                        ' which every path that does not return reaches. Code added after End
                        ' Select will not run on this path either.
                        Return
                    End If
                    ' This second check is a separate If, not an ElseIf. It is reached only when
                    ' the blocking test above failed. If m matches neither value, the branch ends
                    ' with no form and no message.
                    If m = ElleFen.IconSet.SplitMenu(71980) Then
                        ds = ElleFen.SymbolScope.SplitMenu()
                        ' The ds reload sits inside the m check, so on the blocking path no query
                        ' for ds runs at all.
                        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                        Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                        ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71984))), ElleFen.IconSet.SplitMenu(71988)), ElleFen.NodeService.SplitMenu(90632))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(71992))), ElleFen.IconSet.SplitMenu(71996)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72000), DateFormat)))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72004))), ElleFen.IconSet.SplitMenu(72008)), ElleFen.NodeService.SplitMenu(71700))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72012))), ElleFen.IconSet.SplitMenu(72016)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72020), Class1.FORMATLAMATIPI))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221410))
                        ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72024) <> 0)
                        ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72028))
                        ' Here the ElleFen.TreeNodeDesigner value always comes from ds, and the
                        ' ElleFen.Dialog call follows unconditionally. This differs from case 0,
                        ' where m chooses between IslemAdiGetir and ds.
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72032))), ElleFen.IconSet.SplitMenu(72036)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72040) <> 0)
                        ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                        ' Same 1-or-0 comparison as in case 0. Here the local reference is still
                        ' live while ActivityTable runs and is only cleared afterwards. This has
                        ' no effect on the outcome, because both point to the same default
                        ' instance.
                        If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72044) Then
                            Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                        End If
                        iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                    End If
                ' Cases 12 and 13 follow case 0, but they add one member filled from _yeni rather
                ' than ds and pass a different NodeService argument to the
                ' ElleFen.DirectorySettings member. Like case 0, they open the form whatever m is.
                Case 12, 13
                    ds = ElleFen.SymbolScope.SplitMenu()
                    ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                    Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                    ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72048))), ElleFen.IconSet.SplitMenu(72052)), ElleFen.NodeService.SplitMenu(90632))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72056))), ElleFen.IconSet.SplitMenu(72060)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72064), DateFormat)))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72068))), ElleFen.IconSet.SplitMenu(72072)), ElleFen.NodeService.SplitMenu(71700))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72076))), ElleFen.IconSet.SplitMenu(72080)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72084), Class1.FORMATLAMATIPI))))
                    ' This is the one member in the branch read from _yeni instead of ds. Its
                    ' value comes from the snapshot queried at the start of the method, and the ds
                    ' reload above does not change it. Cases 0 to 11 never set this member.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72088))), ElleFen.IconSet.SplitMenu(72092)), ElleFen.NodeService.SplitMenu(106711))))
                    ' The NodeService argument here differs from cases 0 and 12 and 13, and from
                    ' each inner path of case 14 to 19. So the form's ElleFen.DirectorySettings
                    ' member shows which fark range led here.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221555))
                    ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72096) <> 0)
                    ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72100))
                    iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                    ' Same choice as case 0. m picks either the IslemAdiGetir value or a ds value
                    ' for the ElleFen.QueueService member, and matching neither leaves it unset.
                    ' ElleFen.StubTree and the final PackageQueue test still run in every case.
                    If m = ElleFen.IconSet.SplitMenu(72104) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(72108), Class_KayitGoster.ISLEM_BILGI_ID)))
                    ElseIf m = ElleFen.IconSet.SplitMenu(72112) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72116))), ElleFen.IconSet.SplitMenu(72120)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72124) <> 0)
                    End If
                    ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                    If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72128) Then
                        Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                    End If
                ' Fark 14 to 19 keeps the block-or-proceed check on m. Proceeding then depends on
                ' a second reading from _yeni: up to five alternative form layouts are tried in
                ' turn, and the first whose comparison holds is used.
                Case 14, 15, 16, 17, 18, 19
                    'KAYIT YENİ EKLEMEDE ENGELLEME
                    If m = ElleFen.IconSet.SplitMenu(72132) Then
                        Dim sonuc As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(221604), CType(ElleFen.IconSet.SplitMenu(72136), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Return
                    End If
                    If m = ElleFen.IconSet.SplitMenu(72140) Then
                        ds = ElleFen.SymbolScope.SplitMenu()
                        ' ds is reloaded before the inner comparisons run, although those
                        ' comparisons read only _yeni. So the query runs even when none of the
                        ' ElseIf tests matches and no form is opened.
                        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                        ' The left side is built from _yeni with the same BitmapSite chain shape
                        ' as BelgeNo but with its own lookup arguments, so it need not equal
                        ' BelgeNo. It is compared with a looked-up value. Each ElseIf below
                        ' rebuilds the whole chain rather than reusing one result, so the queries
                        ' are repeated.
                        If ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72144))), ElleFen.IconSet.SplitMenu(72148)), ElleFen.NodeService.SplitMenu(61000)))) = ElleFen.IconSet.SplitMenu(72152) Then
                            Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                            ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72156))), ElleFen.IconSet.SplitMenu(72160)), ElleFen.NodeService.SplitMenu(90632))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72164))), ElleFen.IconSet.SplitMenu(72168)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72172), DateFormat)))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72176))), ElleFen.IconSet.SplitMenu(72180)), ElleFen.NodeService.SplitMenu(71700))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72184))), ElleFen.IconSet.SplitMenu(72188)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72192), Class1.FORMATLAMATIPI))))
                            ' This branch, like case 12 and 13, sets the _yeni-based member
                            ' through ElleFen.StreamProvider. All five inner paths set it the same
                            ' way; they differ in the ElleFen.DirectorySettings and
                            ' ElleFen.StubTree arguments.
                            ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72196))), ElleFen.IconSet.SplitMenu(72200)), ElleFen.NodeService.SplitMenu(106711))))
                            ' The NodeService argument here is specific to this inner path. Of the
                            ' five paths, the ones under the first, third and fourth tests each
                            ' pass their own value, and the second and fifth pass others again.
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(218104))
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72204) <> 0)
                            ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72208))
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72212))), ElleFen.IconSet.SplitMenu(72216)), ElleFen.NodeService.SplitMenu(90595))))
                            ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72220) <> 0)
                            ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                            If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72224) Then
                                Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                            End If
                            iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElseIf ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72228))), ElleFen.IconSet.SplitMenu(72232)), ElleFen.NodeService.SplitMenu(61000)))) = ElleFen.IconSet.SplitMenu(72236) Then
                            Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                            ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72240))), ElleFen.IconSet.SplitMenu(72244)), ElleFen.NodeService.SplitMenu(90632))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72248))), ElleFen.IconSet.SplitMenu(72252)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72256), DateFormat)))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72260))), ElleFen.IconSet.SplitMenu(72264)), ElleFen.NodeService.SplitMenu(71700))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72268))), ElleFen.IconSet.SplitMenu(72272)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72276), Class1.FORMATLAMATIPI))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72280))), ElleFen.IconSet.SplitMenu(72284)), ElleFen.NodeService.SplitMenu(106711))))
                            ' This path's ElleFen.DirectorySettings argument differs from the
                            ' first path's, but it shares the ElleFen.StubTree argument with the
                            ' first and fourth paths.
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221669))
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72288) <> 0)
                            ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72292))
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72296))), ElleFen.IconSet.SplitMenu(72300)), ElleFen.NodeService.SplitMenu(90595))))
                            ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72304) <> 0)
                            ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                            If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72308) Then
                                Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                            End If
                            iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElseIf ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72312))), ElleFen.IconSet.SplitMenu(72316)), ElleFen.NodeService.SplitMenu(61000)))) = ElleFen.IconSet.SplitMenu(72320) Then
                            Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                            ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72324))), ElleFen.IconSet.SplitMenu(72328)), ElleFen.NodeService.SplitMenu(90632))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72332))), ElleFen.IconSet.SplitMenu(72336)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72340), DateFormat)))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72344))), ElleFen.IconSet.SplitMenu(72348)), ElleFen.NodeService.SplitMenu(71700))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72352))), ElleFen.IconSet.SplitMenu(72356)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72360), Class1.FORMATLAMATIPI))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72364))), ElleFen.IconSet.SplitMenu(72368)), ElleFen.NodeService.SplitMenu(106711))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(219064))
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72372) <> 0)
                            ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72376))
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72380))), ElleFen.IconSet.SplitMenu(72384)), ElleFen.NodeService.SplitMenu(90595))))
                            ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72388) <> 0)
                            ' The StubTree argument in this path and in the fifth differs from the
                            ' first, second and fourth paths. So the StubTree setting alone splits
                            ' the five layouts into two groups.
                            ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                            If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72392) Then
                                Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                            End If
                            iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElseIf ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72396))), ElleFen.IconSet.SplitMenu(72400)), ElleFen.NodeService.SplitMenu(61000)))) = ElleFen.IconSet.SplitMenu(72404) Then
                            Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                            ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72408))), ElleFen.IconSet.SplitMenu(72412)), ElleFen.NodeService.SplitMenu(90632))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72416))), ElleFen.IconSet.SplitMenu(72420)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72424), DateFormat)))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72428))), ElleFen.IconSet.SplitMenu(72432)), ElleFen.NodeService.SplitMenu(71700))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72436))), ElleFen.IconSet.SplitMenu(72440)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72444), Class1.FORMATLAMATIPI))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72448))), ElleFen.IconSet.SplitMenu(72452)), ElleFen.NodeService.SplitMenu(106711))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221735))
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72456) <> 0)
                            ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72460))
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72464))), ElleFen.IconSet.SplitMenu(72468)), ElleFen.NodeService.SplitMenu(90595))))
                            ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72472) <> 0)
                            ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                            If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72476) Then
                                Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                            End If
                            iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElseIf ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72480))), ElleFen.IconSet.SplitMenu(72484)), ElleFen.NodeService.SplitMenu(61000)))) = ElleFen.IconSet.SplitMenu(72488) Then
                            Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                            ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72492))), ElleFen.IconSet.SplitMenu(72496)), ElleFen.NodeService.SplitMenu(90632))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72500))), ElleFen.IconSet.SplitMenu(72504)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72508), DateFormat)))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72512))), ElleFen.IconSet.SplitMenu(72516)), ElleFen.NodeService.SplitMenu(71700))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72520))), ElleFen.IconSet.SplitMenu(72524)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72528), Class1.FORMATLAMATIPI))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72532))), ElleFen.IconSet.SplitMenu(72536)), ElleFen.NodeService.SplitMenu(106711))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(218636))
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72540) <> 0)
                            ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72544))
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72548))), ElleFen.IconSet.SplitMenu(72552)), ElleFen.NodeService.SplitMenu(90595))))
                            ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72556) <> 0)
                            ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                            If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72560) Then
                                Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                            End If
                            iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElseIf ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72564))), ElleFen.IconSet.SplitMenu(72568)), ElleFen.NodeService.SplitMenu(61000)))) = ElleFen.IconSet.SplitMenu(72572) Then
                            Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                            ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72576))), ElleFen.IconSet.SplitMenu(72580)), ElleFen.NodeService.SplitMenu(90632))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72584))), ElleFen.IconSet.SplitMenu(72588)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72592), DateFormat)))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72596))), ElleFen.IconSet.SplitMenu(72600)), ElleFen.NodeService.SplitMenu(71700))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72604))), ElleFen.IconSet.SplitMenu(72608)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72612), Class1.FORMATLAMATIPI))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.StreamProvider.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(_yeni), ElleFen.IconSet.SplitMenu(72616))), ElleFen.IconSet.SplitMenu(72620)), ElleFen.NodeService.SplitMenu(106711))))
                            ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(219442))
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72624) <> 0)
                            ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72628))
                            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72632))), ElleFen.IconSet.SplitMenu(72636)), ElleFen.NodeService.SplitMenu(90595))))
                            ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72640) <> 0)
                            ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                            If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72644) Then
                                Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                            End If
                            iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        End If
                    End If
                ' Case 1 repeats case 0's steps in the same order, with the same m choice for the
                ' ElleFen.QueueService member. It differs only in the ElleFen.DirectorySettings
                ' argument, which case 9 also uses.
                Case 1
                    ds = ElleFen.SymbolScope.SplitMenu()
                    ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                    Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                    ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72648))), ElleFen.IconSet.SplitMenu(72652)), ElleFen.NodeService.SplitMenu(90632))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72656))), ElleFen.IconSet.SplitMenu(72660)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72664), DateFormat)))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72668))), ElleFen.IconSet.SplitMenu(72672)), ElleFen.NodeService.SplitMenu(71700))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72676))), ElleFen.IconSet.SplitMenu(72680)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72684), Class1.FORMATLAMATIPI))))
                    ' This NodeService argument is shared with case 9. So fark 1, and fark 9 when
                    ' allowed to proceed, give the form the same ElleFen.DirectorySettings value.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221786))
                    ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72688) <> 0)
                    ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72692))
                    ' As in case 0, only the local variable is reset here. The calls below reach
                    ' the same form through My.Forms.
                    iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                    If m = ElleFen.IconSet.SplitMenu(72696) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(72700), Class_KayitGoster.ISLEM_BILGI_ID)))
                    ElseIf m = ElleFen.IconSet.SplitMenu(72704) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72708))), ElleFen.IconSet.SplitMenu(72712)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72716) <> 0)
                    End If
                    ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                    If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72720) Then
                        Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                    End If
                ' Case 9 relates to case 1 as case 4 to 8 does to case 0: one m value blocks with
                ' a message and returns, and another fills the form like case 1. The message text
                ' passed to ElleFen.PartitionTable differs from the 4 to 8 branch.
                Case 9
                    'KAYIT YENİ EKLEMEDE ENGELLEME
                    If m = ElleFen.IconSet.SplitMenu(72724) Then
                        Dim sonuc As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(221827), CType(ElleFen.IconSet.SplitMenu(72728), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Return
                    End If
                    ' Reached only when the blocking test failed. An m matching neither value
                    ' leaves case 9 with no effect.
                    If m = ElleFen.IconSet.SplitMenu(72732) Then
                        ds = ElleFen.SymbolScope.SplitMenu()
                        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                        Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                        ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72736))), ElleFen.IconSet.SplitMenu(72740)), ElleFen.NodeService.SplitMenu(90632))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72744))), ElleFen.IconSet.SplitMenu(72748)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72752), DateFormat)))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72756))), ElleFen.IconSet.SplitMenu(72760)), ElleFen.NodeService.SplitMenu(71700))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72764))), ElleFen.IconSet.SplitMenu(72768)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72772), Class1.FORMATLAMATIPI))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221786))
                        ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72776) <> 0)
                        ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72780))
                        ' The local reference is dropped before ElleFen.TreeNodeDesigner,
                        ' ElleFen.Dialog and the PackageQueue test run. This is safe only because
                        ' those lines use My.Forms.CEK_SENET_IADE rather than iadeFormu.
                        iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ' On the proceed path the ds value is used for this member without
                        ' checking m again, because m already equals the proceed value here.
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72784))), ElleFen.IconSet.SplitMenu(72788)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72792) <> 0)
                        ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221449))
                        If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72796) Then
                            Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                        End If
                    End If
                ' Case 2 follows case 0 but with its own ElleFen.DirectorySettings argument, and
                ' the ElleFen.StubTree argument used by cases 3, 10 and 11 and some inner paths of
                ' 14 to 19.
                Case 2
                    ds = ElleFen.SymbolScope.SplitMenu()
                    ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                    Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                    ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72800))), ElleFen.IconSet.SplitMenu(72804)), ElleFen.NodeService.SplitMenu(90632))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72808))), ElleFen.IconSet.SplitMenu(72812)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72816), DateFormat)))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72820))), ElleFen.IconSet.SplitMenu(72824)), ElleFen.NodeService.SplitMenu(71700))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72828))), ElleFen.IconSet.SplitMenu(72832)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72836), Class1.FORMATLAMATIPI))))
                    ' Shared with case 10, so fark 2 and an allowed fark 10 give the form the same
                    ' ElleFen.DirectorySettings value.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221912))
                    ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72840) <> 0)
                    ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72844))
                    iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                    If m = ElleFen.IconSet.SplitMenu(72848) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(72852), Class_KayitGoster.ISLEM_BILGI_ID)))
                    ElseIf m = ElleFen.IconSet.SplitMenu(72856) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72860))), ElleFen.IconSet.SplitMenu(72864)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72868) <> 0)
                    End If
                    ' Unlike cases 0, 1, 12 and 13, this branch passes the other NodeService
                    ' argument to ElleFen.StubTree. A change meant for every branch's StubTree
                    ' value must be made in both groups.
                    ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                    If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72872) Then
                        Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                    End If
                ' Case 10 is the block-or-proceed counterpart of case 2, with its own message text
                ' for the blocking path.
                Case 10
                    'KAYIT YENİ EKLEMEDE ENGELLEME
                    If m = ElleFen.IconSet.SplitMenu(72876) Then
                        ' As in the other blocking branches, the MsgBoxResult is not checked, so
                        ' every choice in the message box leads to the same Return.
                        Dim sonuc As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(221955), CType(ElleFen.IconSet.SplitMenu(72880), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Return
                    End If
                    ' Only this m value leads to a form, filled the same way as case 2.
                    If m = ElleFen.IconSet.SplitMenu(72884) Then
                        ds = ElleFen.SymbolScope.SplitMenu()
                        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(221072), ElleFen.DeviceResolver.SplitMenu(e)))
                        Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                        ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72888))), ElleFen.IconSet.SplitMenu(72892)), ElleFen.NodeService.SplitMenu(90632))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72896))), ElleFen.IconSet.SplitMenu(72900)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72904), DateFormat)))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72908))), ElleFen.IconSet.SplitMenu(72912)), ElleFen.NodeService.SplitMenu(71700))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72916))), ElleFen.IconSet.SplitMenu(72920)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72924), Class1.FORMATLAMATIPI))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(221912))
                        ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72928) <> 0)
                        ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72932))
                        iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72936))), ElleFen.IconSet.SplitMenu(72940)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(72944) <> 0)
                        ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                        If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(72948) Then
                            Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                        End If
                    End If
                ' Case 3 is the only unconditional branch that builds ds with a different first
                ' argument to ElleFen.PageInvoker. The same row chain may therefore read
                ' differently shaped data here than in cases 0, 1, 2, 12 and 13.
                Case 3
                    ds = ElleFen.SymbolScope.SplitMenu()
                    ' This PageInvoker argument is shared only with case 11. The lookup arguments
                    ' in the row chains below assume the data set it produces.
                    ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(222050), ElleFen.DeviceResolver.SplitMenu(e)))
                    Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                    ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72952))), ElleFen.IconSet.SplitMenu(72956)), ElleFen.NodeService.SplitMenu(90632))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72960))), ElleFen.IconSet.SplitMenu(72964)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(72968), DateFormat)))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72972))), ElleFen.IconSet.SplitMenu(72976)), ElleFen.NodeService.SplitMenu(71700))))
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(72980))), ElleFen.IconSet.SplitMenu(72984)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(72988), Class1.FORMATLAMATIPI))))
                    ' The ElleFen.DirectorySettings argument is shared with case 11, pairing fark
                    ' 3 with fark 11 the way 1 pairs with 9 and 2 with 10.
                    ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(222388))
                    ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(72992) <> 0)
                    ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(72996))
                    iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                    ' The same m choice as cases 0, 1 and 2 decides whether the
                    ' ElleFen.QueueService member gets the IslemAdiGetir value, the ds value, or
                    ' nothing.
                    If m = ElleFen.IconSet.SplitMenu(73000) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(73004), Class_KayitGoster.ISLEM_BILGI_ID)))
                    ElseIf m = ElleFen.IconSet.SplitMenu(73008) Then
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(73012))), ElleFen.IconSet.SplitMenu(73016)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(73020) <> 0)
                    End If
                    ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                    If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(73024) Then
                        Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                    End If
                ' Case 11 is the block-or-proceed counterpart of case 3. It has its own message
                ' text, and on the proceed path it builds ds with the same PageInvoker argument as
                ' case 3.
                Case 11
                    'KAYIT YENİ EKLEMEDE ENGELLEME
                    If m = ElleFen.IconSet.SplitMenu(73028) Then
                        Dim sonuc As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(222433), CType(ElleFen.IconSet.SplitMenu(73032), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Return
                    End If
                    ' Reached only after the blocking test failed; an m matching neither value
                    ' leaves this branch with no effect.
                    If m = ElleFen.IconSet.SplitMenu(73036) Then
                        ds = ElleFen.SymbolScope.SplitMenu()
                        ' The ds here must come from the same query as case 3, because the
                        ' ElleFen.DirectorySettings and ElleFen.StubTree arguments below match
                        ' case 3 and the row chains read the same kind of data.
                        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(222050), ElleFen.DeviceResolver.SplitMenu(e)))
                        Dim iadeFormu As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
                        ElleFen.PartitionScope.SplitMenu(ElleFen.GroupDictionary.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(73040))), ElleFen.IconSet.SplitMenu(73044)), ElleFen.NodeService.SplitMenu(90632))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.EditorToken.SplitMenu(iadeFormu), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(73048))), ElleFen.IconSet.SplitMenu(73052)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(73056), DateFormat)))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.View.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(73060))), ElleFen.IconSet.SplitMenu(73064)), ElleFen.NodeService.SplitMenu(71700))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEventArgs.SplitMenu(iadeFormu), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(73068))), ElleFen.IconSet.SplitMenu(73072)), ElleFen.NodeService.SplitMenu(90877))), CType(ElleFen.IconSet.SplitMenu(73076), Class1.FORMATLAMATIPI))))
                        ElleFen.PartitionScope.SplitMenu(ElleFen.DirectorySettings.SplitMenu(iadeFormu), ElleFen.NodeService.SplitMenu(222388))
                        ElleFen.MenuItemConverter.SplitMenu(ElleFen.DeviceDictionary.SplitMenu(iadeFormu), ElleFen.IconSet.SplitMenu(73080) <> 0)
                        ElleFen.ProcessTree.SplitMenu(iadeFormu, ElleFen.IconSet.SplitMenu(73084))
                        iadeFormu = ElleFen.CommandLayoutPartitionSettings.nextVersion
                        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueService.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(73088))), ElleFen.IconSet.SplitMenu(73092)), ElleFen.NodeService.SplitMenu(90595))))
                        ElleFen.Dialog.SplitMenu(ElleFen.MenuItemType.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.IconSet.SplitMenu(73096) <> 0)
                        ElleFen.StubTree.SplitMenu(ElleFen.AssistantCollection.SplitMenu(My.Forms.CEK_SENET_IADE), ElleFen.NodeService.SplitMenu(221716))
                        If If(ElleFen.PackageQueue.SplitMenu(My.Forms.CEK_SENET_IADE), 1, 0) = ElleFen.IconSet.SplitMenu(73100) Then
                            Dim DONUS_SONUC As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_IADE)
                        End If
                    End If
            End Select
        End If

        ' Reached after any branch finishes, when fark is out of range, and when a branch does
        ' nothing. It is skipped only on the four blocking paths that Return early.
        satirlar = ElleFen.OptionsSerializerPartitionSettings.nextVersion
    End Sub
End Class
End Namespace
